/*
 * Wraps a COM CH7Datapoint as an IDatapoint. Construction snapshots the allowed tags, the allowed
 * values and the descriptive fields. UsedForTraffic, InitDpName and the per-value and per-index
 * lookups read through to the COM object on each call. The wrapper keeps the COM reference for its
 * whole life and releases it in the finalizer.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Extensions;
using VALREVEX.Service.Enums;

using VistaNetService;

using ObjectIdentifier = Lextm.SharpSnmpLib.ObjectIdentifier;
using Variable = Lextm.SharpSnmpLib.Variable;

namespace VALREVEX.Service.Data.COM
{
	internal class Datapoint
		: IDatapoint
	{
		~Datapoint()
		{
			// Releasing the runtime callable wrapper here drops the COM reference when this
			// wrapper is collected; the IsComObject check skips a CH7Datapoint that is a plain
			// managed object.
			if( m_H7Datapoint != null && System.Runtime.InteropServices.Marshal.IsComObject( m_H7Datapoint ) )
				System.Runtime.InteropServices.Marshal.ReleaseComObject( m_H7Datapoint );
			m_H7Datapoint = null;
		}

		private static char[] m_RecordSeperator = new char[] { '\n' };

		CH7Datapoint m_H7Datapoint = null;

		byte[] m_AllowedTags = null;

		string[] m_AllowedValues = null;

		private Datapoint( CH7Datapoint dp )
		{
			m_H7Datapoint = dp;

			// Each item from SplitVector goes through Convert.ToByte, so a non-numeric item or one
			// above 255 throws and Create fails.
			m_AllowedTags = m_H7Datapoint.AllowedTags.SplitVector()
				.Select( ( s ) => Convert.ToByte(s) ).ToArray();

			m_AllowedValues = m_H7Datapoint.AllowedValues.SplitVector();

			Description = m_H7Datapoint.Description;
			Name = m_H7Datapoint.Name;
			Units = m_H7Datapoint.Units;
			Access = m_H7Datapoint.Access;
			Type = ( DatapointTypes )m_H7Datapoint.Type;
			NumberOfItems = m_H7Datapoint.NumberOfItems;
		}

		public static IDatapoint Create( CH7Datapoint v )
		{
			if( v == null )
				return null;

			return new Datapoint( v );
		}

		public byte[] AllowedTags
		{
			get
			{
				// Hands out a copy so a caller cannot change the cached tags; AllowedValues does
				// the same for its array.
				return ( byte[] )m_AllowedTags.Clone();
			}

		}

		public string AllowedValueDescription( int index )
		{
			return m_H7Datapoint.AllowedValueDescription[index];
		}

		public string[] AllowedValues
		{
			get{ return ( string[] )m_AllowedValues.Clone(); }
		}

		public DatapointValueStatus ValueStatus( string value )
		{
			return ( DatapointValueStatus )m_H7Datapoint.ValueStatus[value];
		}

		public byte ValueTag( string value )
		{
			return m_H7Datapoint.ValueTag[value];
		}

		public bool UsedForTraffic
		{
			get{ return m_H7Datapoint.UsedForTraffic; }
		}

		public string Description { get; private set; }

		public string InitDpName { get{ return m_H7Datapoint.InitDpName; } }

		public string Name { get; private set; }

		public string Units { get; private set; }

		public byte Access { get; private set; }

		public DatapointTypes Type { get; private set; }

		public int NumberOfItems { get; private set; }

		/// <summary>
		/// Reads the value at this index live from the COM object's indexer; nothing is cached
		/// here.
		/// </summary>
		public string Value( int index )
		{
			return m_H7Datapoint[index];
		}

		public string[] Values
		{
			get { throw new NotImplementedException(); }
			set{ throw new NotImplementedException(); }
		}

		public ObjectIdentifier OID
		{
			get { throw new NotImplementedException(); }
		}

		public ObjectIdentifier StatusOID
		{
			get { throw new NotImplementedException(); }
		}

		public ObjectIdentifier TextOID
		{
			get { throw new NotImplementedException(); }
		}

		public uint StartInstanceIndex
		{
			get { throw new NotImplementedException(); }
		}

		public string[] TranslateData( System.Collections.Generic.IDictionary<uint, Variable> values, System.Collections.Generic.IDictionary<uint, Variable> status, System.Collections.Generic.IDictionary<uint, Variable> text )
		{
			throw new NotImplementedException();
		}
	}
}
