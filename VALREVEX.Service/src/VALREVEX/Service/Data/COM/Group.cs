/*
 * Wraps a COM CH7Group as an IGroup, copying the name, path dependency and NMS flag at
 * construction. Its datapoints are wrapped on first request and cached. DatapointsValues parses
 * the group's value table on every call, and the finalizer releases the COM reference.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Extensions;

using VistaNetService;

namespace VALREVEX.Service.Data.COM
{
	internal class Group
		: IGroup
	{
		~Group()
		{
			if( m_H7Group != null && System.Runtime.InteropServices.Marshal.IsComObject( m_H7Group ) )
				System.Runtime.InteropServices.Marshal.ReleaseComObject( m_H7Group );
			m_H7Group = null;
		}

		CH7Group m_H7Group = null;

		System.Collections.Generic.IList<IDatapoint> m_Datapoints = null;

		private static char[] m_FieldSeperator = new char[] { '\t' };
		private static char[] m_RecordSeperator = new char[] { '\n' };

		private Group( CH7Group v )
		{
			m_H7Group = v;
			Name = m_H7Group.Name;
			DependsOnPath = m_H7Group.DependsOnPath;
			NMS = m_H7Group.NMS;
		}

		public static IGroup Create( CH7Group v )
		{
			if( v == null )
				return null;

			return new Group( v );
		}

		public string Name { get; private set; }

		public short DependsOnPath { get; private set; }

		public bool UsedForTraffic
		{
			get{ return m_H7Group.UsedForTraffic; }
		}

		public bool NMS { get; private set; }

		public System.Collections.Generic.IList<IDatapoint> Datapoints
		{
			get
			{
				// Locking on the COM object makes concurrent first reads build the list only once;
				// if the COM side returns no collection, null is returned and the next read tries
				// again.
				lock( m_H7Group )
				{
					if( m_Datapoints == null )
					{
						CH7Datapoints points = m_H7Group.Datapoints;
						if( points != null )
							m_Datapoints = new List<IDatapoint>( points.Cast<CH7Datapoint>().Select( ( v ) => Datapoint.Create( v ) ) );
					}
					return m_Datapoints;
				}
			}
		}

		public string[][] DatapointsValues()
		{
			string s = m_H7Group.DatapointsValues;
			if( s != null )
			{
				// Rows are split on newline, then cells on tab: "1\t2\n3" becomes
				// [["1","2"],["3"]].
				return m_H7Group.DatapointsValues.Split( m_RecordSeperator ).Select( ( s2 ) => s2.Split( m_FieldSeperator ) ).ToArray();
			}

			return null;
		}

		/// <summary>
		/// Index of the datapoint with this name in Datapoints, or -1.
		/// </summary>
		public int DatapointIndexByName( string name )
		{
			var points = Datapoints;
			if( points == null )
				return -1;
			// Names are compared with ==, so the match is ordinal and case-sensitive, and the
			// first of any duplicates wins.
			for( int i = 0; i < points.Count; i++ )
				if( points[ i ].Name == name )
					return i;
			return -1;
		}
	}
}
