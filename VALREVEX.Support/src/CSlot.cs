using System;

namespace VALREVEX
{
    /// <summary>
    /// One slot of an OC-12 CBW slot column. The value uses the C_Slot layout (0xff in the low
    /// byte is free, bit 7 a hairpin with port in bits 4-6 and slot in bits 0-3); a slot that is
    /// not hairpinned carries its STS-1 (0 to 11) in bits 0-3. Slot 1 can carry VTs instead of an
    /// STS, which SlotType tells.
    /// </summary>
    public class CSlot : C_Slot
    {
        public enum SlotTypes
        {
            Sts,
            VT
        }

        public CSlot(short index) : base(index)
        {
            SlotType = SlotTypes.Sts;
        }

        public new SlotTypes SlotType { get; set; }

        /// <summary>STS-1 index (0 to 11) of an assigned slot that is not hairpinned, else -1.</summary>
        public int Sts
        {
            get
            {
                if (!Assigned || Hairpinned) return -1;
                int sts = Value & 0x0f;
                return sts < 12 ? sts : -1;
            }
        }

        /// <summary>The cell text: "-" when free, "letter,slot" for a hairpin, else "STS-1 #n".</summary>
        public override string ToString()
        {
            if (SlotType == SlotTypes.VT) return "VT";
            if (!Assigned) return "-";
            if (Hairpinned)
                return PortSlotColumn.GetCbwLetter(Port, false) + "," + (Slot < 0 ? "?" : Convert.ToString(Slot + 1));
            return Sts < 0 ? "?" : "STS-1 #" + Convert.ToString(Sts + 1);
        }
    }
}
