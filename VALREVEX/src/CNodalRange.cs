/*
 * Packs a start and an end ring/node position into one 32-bit value, with the start in the high 16
 * bits and the end in the low 16 bits, each stored as a ring byte then a node byte. The byte
 * constructor fills in zero rings and nodes and puts the lower ring first, while the int
 * constructor stores its value as given. RangeType reads the two halves back through the nested
 * CRingNodeID and classifies the range. ToString picks its text from that class, looking labels up
 * in the VALREVEX.strings resources.
 */
using System;
using System.Text;
using System.Resources;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
    public class CNodalRange
    {
        /// <summary>
        /// Packed as startRing&lt;&lt;24 | startNode&lt;&lt;16 | endRing&lt;&lt;8 | endNode; zero
        /// means the whole network.
        /// </summary>
        private UInt32 m_Range;

        ResourceManager LocRM;


        /// <summary>
        /// Stores an already packed value as given, without the filling and ordering the byte
        /// constructor does.
        /// </summary>
        public CNodalRange(int rng)
        {
            m_Range = (UInt32)rng;
            LocRM = new ResourceManager("VALREVEX.strings", typeof(CNodalRange).Assembly);
        }


        public CNodalRange(byte startring, byte startnode, byte endring, byte endnode)
        {
            // A zero ring on one side only is raised to ring 1, so a one-sided range starts or
            // ends at ring 1.
            if (startring == 0 && endring != 0)
                startring = 1;

            if (startring != 0 && endring == 0)
                endring = 1;

            // Zero nodes mean the whole ring. They widen to 1..255, or to 255..1 when the rings
            // run downward, so after the swap below the lowest ring starts at node 1 and the
            // highest ring ends at node 255.
            if (startnode == 0 && endnode == 0)
            {
                if (startring > endring)
                {
                    startnode = 255; endnode = 1;
                }
                else { startnode = 1; endnode = 255; }
            }
            else if (startnode == 0 && endnode != 0)
            {
                if (startring > endring)
                    startnode = 255;
                else startnode = 1;
            }
            else if (startnode != 0 && endnode == 0)
            {
                if (startring > endring)
                    endnode = 1;
                else
                    endnode = 255;
            }

            // The lower ring goes first. For example, (3,0,1,0) gets start node 255 and end node 1
            // above, then packs as 0x010103FF, ring 1 node 1 to ring 3 node 255. Equal rings are
            // not reordered by node.
            if (startring > endring)
            {
                m_Range = (UInt32)(endring << 24 | endnode << 16 | startring << 8 | startnode);
            }
            else
                m_Range = (UInt32)(startring << 24 | startnode << 16 | endring << 8 | endnode);

			LocRM = new ResourceManager("VALREVEX.strings", typeof(CNodalRange).Assembly);
        }

        /// <summary>
        /// Convert.ToByte rounds each decimal and throws OverflowException outside 0..255; the
        /// chained constructor does all the normalizing.
        /// </summary>
        public CNodalRange(decimal startring, decimal startnode, decimal endring, decimal endnode)
            : this(Convert.ToByte(startring), Convert.ToByte(startnode), Convert.ToByte(endring), Convert.ToByte(endnode))
        {
			LocRM = new ResourceManager("VALREVEX.strings", typeof(CNodalRange).Assembly);
        }

        CRingNodeID Start
        {
            get
            {
                return new CRingNodeID((UInt16)(m_Range >> 16));
            }
        }

        CRingNodeID End
        {
            get
            {
                // The cast to UInt16 keeps only the low 16 bits, which hold the end ring and node.
                return new CRingNodeID((UInt16)m_Range);
            }
        }

        public UInt32 Value
        {
            get { return m_Range; }
        }


        public NodalRangeType RangeType
        {
            get {
                if (m_Range == 0)
                    return NodalRangeType.Network;

                // A start ring of 255 is rejected.
                if ((m_Range & 0xff000000) == 0xff000000)
                    return NodalRangeType.Invalid;

                // Both ring bytes zero while the value is nonzero leaves no ring to refer to.
                if ((m_Range & 0xff00ff00) == 0)
                    return NodalRangeType.Invalid;

                CRingNodeID start = Start;
                CRingNodeID end = End;

                // Identical ends collapse to a single ring (node 0) or a single node.
                if(start.Value == end.Value)
                    return start.RangeType;

                if (start.RangeType == NodalRangeType.Ring && end.RangeType == NodalRangeType.Ring)   
                    return NodalRangeType.Rings;

                // Example: 0x02050209 has ends 0x0205 and 0x0209, both nodes on ring 2, so it is
                // RingNodes.
                if (start.Ring == end.Ring)
                    return NodalRangeType.RingNodes;

                return NodalRangeType.Nodes;
            }
        }


        public override string ToString()
        {
            switch (RangeType)
            {
                case NodalRangeType.Network:
                    return LocRM.GetString("Network");
                case NodalRangeType.Ring:
                case NodalRangeType.Node:
                    return Start.ToString();

                case NodalRangeType.Rings:
                case NodalRangeType.Nodes:
                    return Start.ToString() + "  -  " + End.ToString();

                case NodalRangeType.RingNodes:
                    CRingNodeID start = Start;
                    // The ring is printed once, followed by only the two node numbers, using the
                    // localized R and N labels.
                    return LocRM.GetString("R") + start.Ring.ToString() + ": " + LocRM.GetString("N") + start.Node.ToString() + " - " + LocRM.GetString("N") + End.Node.ToString();

                // Invalid, and any other enum value, falls through to a fixed text that is not
                // localized.
                default:
                    return "Invalid range";
            }
        }

        /// <summary>
        /// One ring/node pair in 16 bits, with the ring in the high byte and the node in the low
        /// byte; node 0 stands for the whole ring.
        /// </summary>
        public class CRingNodeID
        {
            private UInt16 m_ID;

            ResourceManager LocRM;

            public CRingNodeID(UInt16 id)
            {
                m_ID = id;
				LocRM = new ResourceManager("VALREVEX.strings", typeof(CNodalRange.CRingNodeID).Assembly);
            }

            public UInt16 Value
            {
                get { return m_ID; }
            }

            public byte Ring
            {
                get { return (byte)(m_ID >> 8); }
            }

            public byte Node
            {
                get { return (byte)m_ID; }
            }

            public NodalRangeType RangeType
            {
                get
                {
                    if ((m_ID & 0xff) == 0)
                        return NodalRangeType.Ring;

                    return NodalRangeType.Node;
                }
            }

            public override string ToString()
            {
                if (RangeType == NodalRangeType.Ring)
                {
                    // A whole-ring ID prints the ring with the localized All label instead of a
                    // node number.
                    return LocRM.GetString("R") + Ring.ToString() + " " + LocRM.GetString("All");
                }

                return LocRM.GetString("R") + Ring.ToString() + " " + LocRM.GetString("N") + Node.ToString();
            }
        }
    }
}
