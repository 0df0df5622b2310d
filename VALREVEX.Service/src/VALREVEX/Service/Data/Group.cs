/*
 * Adapts a COM group object to IGroup. Create returns null for a null source, the constructor
 * copies Name and DependsOnPath once, and UsedForTraffic is read live from the wrapped object.
 * Datapoints is built lazily under a lock on the wrapped object and then cached. DatapointsValues
 * parses a newline- and tab-separated text block into rows of fields. The finalizer releases the
 * COM reference.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using VistaNetService;
using VALREVEX.Service.Structs;
using VALREVEX.Service.Enums;

namespace VALREVEX.Service.Data
{
    internal class Group : IGroup
    {
        private CH7Group m_H7Group;
        private static char[] m_FieldSeperator = new char[] { '\t' };
        private static char[] m_RecordSeperator = new char[] { '\n' };
        private IList<IDatapoint> m_Datapoints;

        private Group(CH7Group v)
        {
            m_H7Group = v;
			Name = m_H7Group.Name;
			DependsOnPath = m_H7Group.DependsOnPath;
		}

		~Group()
		{
		    if (m_H7Group != null)
		    {
		        Marshal.ReleaseComObject(m_H7Group);
		    }
		    m_H7Group = null;
		}

		public static IGroup Create(CH7Group v)
        {
            if (v != null)
                return new Group(v);
            return null;
        }

		#region IGroup

		public string Name
		{
			get;
			private set;
		}

		public short DependsOnPath
		{
			get;
			private set;
		}

		public bool UsedForTraffic
		{
			get { return m_H7Group.UsedForTraffic; }
		}

		public IList<IDatapoint> Datapoints
		{
			get
			{
				lock (m_H7Group)
				{
					// The list is built once, so later changes to the COM group's datapoints are
					// not seen; if the COM collection is null, nothing is cached and the next read
					// tries again.
					if (m_Datapoints == null)
					{
						var h7Datapoints = m_H7Group.Datapoints;
						if(h7Datapoints != null)
							m_Datapoints = new List<IDatapoint>(h7Datapoints.Cast<CH7Datapoint>().Select(c => Datapoint.Create(c)));
					}
					return m_Datapoints;
				}
			}
		}

        public string[][] DatapointsValues()
        {
            string[][] result;

            string str1 = m_H7Group.DatapointsValues;
            if (str1 != null)
            {
                // Example: the text "a\tb\nc" gives [["a","b"],["c"]], and a trailing newline adds
                // a last row holding one empty string.
                result = m_H7Group.DatapointsValues.Split(m_RecordSeperator).Select(record => record.Split(m_FieldSeperator)).ToArray();
            }
            else
            {
                result = null;
            }
            return result;
        } 
		#endregion
	}
}
