using VALREVEX;
using Xunit;

namespace VALREVEX.Tests.Support
{
    /// <summary>
    /// The slot, VT and drop-port models the CBW port and TSI grids keep their cells in: a cell is
    /// assigned or cleared, shows as edited, is committed (Store) or taken back (Restore), and
    /// prints the text the grid shows.
    /// </summary>
    public class SlotModelTests
    {
        [Fact]
        public void DropPort_AssignsChannelToSlot_AndRestoreTakesItBack()
        {
            var port = new DropPort(1, UnitPdhMode.T1);
            port.Enabled = true;
            port.NumberOfChannels = 24;

            port.AssignChannel(3, HairPinMode.JifPort, 2, 7);
            Assert.True(port.Edited);
            Assert.Equal(1, port.EditedCount);
            Assert.True(port.Channel(3).Assigned);
            Assert.Equal(2, port.Channel(3).Slot);
            Assert.True(port.SlotUsed(2));

            port.Restore();
            Assert.False(port.Edited);
            Assert.False(port.Channel(3).Assigned);
        }

        [Fact]
        public void DropPort_StoredAssignment_IsClearedByUnassign()
        {
            var port = new DropPort(1, UnitPdhMode.E1);
            port.Enabled = true;
            port.NumberOfChannels = 31;
            port.AssignChannel(5, HairPinMode.JvtPdhE1, 1, 5);
            port.Store();
            Assert.False(port.Edited);
            Assert.Equal(PortChannelMode.HairPin, port.Channel(5).Mode);

            port.UnassignChannel(5);
            Assert.True(port.Edited);
            Assert.False(port.Channel(5).Assigned);
        }

        [Fact]
        public void DropPort_PtmAssignedToNmsChannel_TakesPtmAndDropsNms()
        {
            var port = new DropPort(1, UnitPdhMode.E1);
            port.Enabled = true;
            port.NumberOfChannels = 31;
            port.SetNmsChannelIndex(4);
            Assert.Equal(PortChannelMode.NMS, port.Channel(4).Mode);

            port.AssignPtmChannel(4, HairPinMode.JvtPdhE1, 2, 6, 0, false);
            Assert.Equal(-1, port.GetNmsChannelIndex());
            Assert.Equal(PortChannelMode.PTM, port.Channel(4).Mode);
            Assert.Equal(PtmChannels.A, port.Channel(4).PtmChannel);
            Assert.True(port.Channel(4).Edited);
        }

        [Fact]
        public void Vt_HairpinnedToCbwPort_ShowsPortLetter_AndRestores()
        {
            var vt = new C_Vt(0);
            vt.Value = 0x4205;            // hairpinned to port 2 (CBW-B), VT 5
            Assert.True(vt.Edited);
            Assert.Equal("B,1,5", vt.ToString(CbwModes.VT_Drop, false, 0));

            vt.Restore();
            Assert.False(vt.Assigned);
            Assert.Equal("-", vt.ToString(CbwModes.VT_Drop, false, 0));
        }

        [Fact]
        public void Vt_OnMainPort_ShowsX()
        {
            var vt = new CVt(0);
            vt.Value = 0x4003;            // hairpinned to port 0 (the main port X), VT 3
            Assert.Equal("X,3", vt.ToString(CbwModes.VT_Drop, false));
        }

        [Fact]
        public void Slot_HairpinnedSts3c_ShowsPortAndSlotRange()
        {
            var slot = new C_Slot(0) { SlotType = SlotTypes.STS3c };
            slot.Value = 0x80 | (3 << 4) | 3;   // hairpin to port 3 (CBW-C), slot 4
            Assert.Equal("STS-3c \r\nC,4-6", slot.ToString(CbwModes.SPE_Drop, false, 0));
            slot.Store();
            Assert.False(slot.Edited);
        }
    }
}
