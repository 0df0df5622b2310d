/*
 * Holds a 32-bit scope value and classifies it by which low-order bytes are set: zero is Network,
 * only the low byte is Ring, only the low 16 bits is Node, and anything higher is Unit.
 */
using System;
using System.Resources;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    public class CScope
    {
        private UInt32 m_Scope;

        public CScope()
        {
            m_Scope = 0;
        }

        public CScope(object initval)
        {
            // This unboxes, so initval must be a boxed UInt32; other types throw
            // InvalidCastException.
            m_Scope = (UInt32)initval;
        }

        public UInt32 Value
        {
            get { return m_Scope; }
            set { m_Scope = value; }
        }

        public ScopeType RangeType
        {
            get {
                if (m_Scope == 0)
                    return ScopeType.Network;

                if ((m_Scope & 0xffffff00) == 0)
                    return ScopeType.Ring;

                if ((m_Scope & 0xffff0000) == 0)
                    return ScopeType.Node;

                return ScopeType.Unit;
            }
        }
    }
}
