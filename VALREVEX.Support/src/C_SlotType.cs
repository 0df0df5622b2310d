/*
 * Holds one slot's type as a small number (3 for STS-12c, 2 for STS-3c, 1 for VT, anything else
 * None) beside a stored baseline, using the same Value, Store, Restore and Edited pattern as
 * C_Slot. SlotType converts between the enum and that number in both directions.
 */
using System;

namespace VALREVEX
{
    public class C_SlotType
    {
        #region Private variables
        private readonly short m_Index;
        private ushort m_Data;
        private bool m_HasBeenPasted;
        private ushort m_OldData;
        #endregion

        #region Constructor

        public C_SlotType(short index)
        {
            m_Index = index;
            // 0xff is not one of the type codes, so a new instance reads as None, the same as the
            // 0 written by Reset.
            m_Data = 0xff;
            m_OldData = 0xff;
        }

        #endregion

        #region public getters

        public short Index
        {
            get { return m_Index; }
        }

        public ushort Value
        {
            get { return m_Data; }
            set { m_Data = value; }
        }

        public ushort PrevValue
        {
            get { return m_OldData; }
        }

        public bool Edited
        {
            get { return m_Data != m_OldData; }
        }

        public bool HasBeenPasted
        {
            get { return m_HasBeenPasted; }
            set { m_HasBeenPasted = value; }
        }

        public SlotTypes SlotType
        {
            get
            {
                // The whole 16-bit value is compared, so only exactly 1, 2 or 3 map to a type.
                switch (m_Data)
                {
                    case 3:
                        return SlotTypes.STS12c;
                    case 2:
                        return SlotTypes.STS3c;
                    case 1:
                        return SlotTypes.VT;
                    default:
                        return SlotTypes.None;
                }
            }
            set
            {
                switch (value)
                {
                    case SlotTypes.STS12c:
                        m_Data = 3;
                        break;
                    case SlotTypes.STS3c:
                        m_Data = 2;
                        break;
                    case SlotTypes.VT:
                        m_Data = 1;
                        break;
                    default:
                        m_Data = 0;
                        break;
                }
            }
        }
        #endregion

        /// <summary>
        /// Both codes are set to 0, which reads as None, and Edited becomes false.
        /// </summary>
        public void Reset()
        {
            m_Data = 0;
            m_OldData = 0;
            m_HasBeenPasted = false;
        }

        public void Store()
        {
            m_OldData = m_Data;
        }

        public void Restore()
        {
            m_Data = m_OldData;
        }
    }
}
