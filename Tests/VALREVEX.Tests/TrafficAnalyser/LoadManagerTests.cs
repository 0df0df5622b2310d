using System;
using System.IO;
using System.Linq;
using TrafficAnalyser;
using Xunit;
using Ens = ExternalNetworkStructure;

namespace VALREVEX.Tests.Analyser
{
    public class LoadManagerTests
    {
        [Fact]
        public void LoadInventory_ReadsRingsNodesUnitsPortsAndTies()
        {
            var timestamp = new DateTime(2026, 3, 4, 5, 6, 7);
            string path = TestInventory.Save(TestInventory.Build(timestamp), "R1_Test.xml");

            var rings = LoadManager.LoadInventory(path);

            Assert.Equal(new[] { TestInventory.Ring1, TestInventory.Ring2 }, rings.Keys.OrderBy(k => k).ToArray());
            var ring1 = rings[TestInventory.Ring1];
            Assert.Equal("North", ring1.Alias);
            Assert.Equal(1u, ring1.RingNumber);
            Assert.Equal(timestamp, ring1.LastUpdated);
            Assert.Equal(2, ring1.NodesPerRing);

            var node = ring1.Nodes[TestInventory.Node11];
            Assert.Equal("Alpha", node.Alias);
            Assert.Equal(TestInventory.Node12, node.RightNodeID);
            var tie = Assert.Single(node.CbwTies);
            Assert.Equal(TestInventory.Node11, tie.NodeID);
            Assert.Equal(new[] { 101, 1, 201, 2 }, new[] { tie.UnitIdNear, tie.PortIdNear, tie.UnitIdFar, tie.PortIdFar });

            // The unit not used for traffic is left out; each other unit gets its model class.
            Assert.Equal(new ulong[] { 101, 102, 103, 104, 105, 106, 108 }, node.Units.Keys.OrderBy(k => k).ToArray());
            Assert.IsType<OpticUnit>(node.Units[101]);
            Assert.IsType<JifUnit>(node.Units[103]);
            Assert.IsType<JifUnit>(node.Units[108]);
            Assert.IsType<ChannelUnit>(node.Units[104]);
            Assert.IsType<Unit>(node.Units[105]);
            Assert.IsType<SpeJifUnit>(node.Units[106]);
            Assert.Equal(OpticUnit.OpticRates.OC3, node.OpticRate);

            // OC3 option 5: three CBW ports in the active and the backup image, drop VTs from the VT group.
            var oc3 = (OpticUnit)node.Units[101];
            Assert.True(oc3.AtrEnabled);
            Assert.Equal("1", oc3.ActiveConfigImage.ImageNumber);
            Assert.Equal("2", oc3.BackupConfigImage.ImageNumber);
            Assert.Equal(3, oc3.ActiveConfigImage.CbwPorts.Count);
            Assert.Equal(3, oc3.BackupConfigImage.CbwPorts.Count);
            var drop = oc3.ActiveConfigImage.CbwPorts[0];
            Assert.Null(drop.CbwSlots);
            Assert.Equal(new[] { 1, 0x1F, 2 }, drop.VTs.Select(vt => vt.JifPortValue).ToArray());
            Assert.True(drop.VTs.All(vt => vt.IsDrop));
            Assert.Equal(CbwPort.CbwModes.VT_Tie, oc3.ActiveConfigImage.CbwPorts[1].CbwMode);
            Assert.Equal(CbwPort.CbwModes.CBW_3, oc3.ActiveConfigImage.CbwPorts[2].CbwMode);
            Assert.Equal(new[] { 10, 11, 0x25 }, oc3.ActiveConfigImage.CbwPorts[1].VTs.Select(vt => vt.Value).ToArray());
            Assert.Equal(new[] { true, false, false }, oc3.ActiveConfigImage.CbwPorts[2].CbwSlots.Select(s => s.Assigned).ToArray());
            Assert.Equal(3, oc3.ActiveConfigImage.STS1s.Count);
            Assert.Equal(7u, oc3.CvSection);
            Assert.Equal(-12.0, oc3.RcvLevel);

            // The channel unit's second path element becomes an alternative subpath on channel 9.
            var channelUnit = node.Units[104];
            Assert.Equal(5, channelUnit.Subpath.Channel);
            Assert.Equal(new byte[] { 9 }, channelUnit.AlternativeSubpaths.Select(s => s.Channel).ToArray());

            var speJif = (SpeJifUnit)node.Units[106];
            Assert.Equal(28, speJif.CbwPorts[0].VTs.Count);

            // Ring 2: an old OC12 with seven ports and no backup image.
            var oc12 = (OpticUnit)rings[TestInventory.Ring2].Nodes[TestInventory.Node21].Units[301];
            Assert.Equal(7, oc12.ActiveConfigImage.CbwPorts.Count);
            Assert.Null(oc12.BackupConfigImage);
            Assert.Equal(12, oc12.ActiveConfigImage.STS1s.Count);
        }

        [Fact]
        public void LoadInventory_FileOfAnotherBuild_IsRefused()
        {
            var network = TestInventory.Build(DateTime.Now);
            network.VistaNETVersion = TestInventory.CurrentVersion(1);

            Assert.Null(LoadManager.LoadInventory(TestInventory.Save(network, "other.xml")));
        }

        [Fact]
        public void LoadInventory_FileWithoutVersion_IsRefused()
        {
            var network = TestInventory.Build(DateTime.Now);
            network.VistaNETVersion = string.Empty;

            Assert.Null(LoadManager.LoadInventory(TestInventory.Save(network, "nover.xml")));
        }

        [Fact]
        public void LoadInventory_FileThatIsNoInventory_ThrowsInvalidXml()
        {
            string path = Path.Combine(Path.GetTempPath(), "ta-tests-" + Guid.NewGuid().ToString("N") + ".xml");
            File.WriteAllText(path, "<Report><Row>1</Row></Report>");
            TestInventory.EnsureEntryAssembly();

            var ex = Assert.Throws<InvalidOperationException>(() => LoadManager.LoadInventory(path));
            Assert.Equal("XML file is invalid.", ex.Message);
        }

        [Fact]
        public void LoadInventory_FileWithDtd_IsRefused()
        {
            string path = Path.Combine(Path.GetTempPath(), "ta-tests-" + Guid.NewGuid().ToString("N") + ".xml");
            File.WriteAllText(path, "<?xml version=\"1.0\"?><!DOCTYPE Network [<!ENTITY e \"x\">]><Network CompanyName=\"&e;\" VistaNETVersion=\"" + TestInventory.CurrentVersion() + "\" />");

            Assert.Throws<InvalidOperationException>(() => LoadManager.LoadInventory(path));
        }
    }
}
