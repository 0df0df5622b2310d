// The jobs of the service data layer, each run through COM.Server as CEntry creates it, on the VistaNetService stand-in.
using System;
using System.IO;
using System.Linq;
using System.Threading;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using Xunit;

namespace VALREVEX.Tests.Service
{
	public class ServiceJobsTests
	{
		static IServer Connect(ILogProvider log)
		{
			var server = new global::VALREVEX.Service.Data.COM.Server(log);
			Assert.True(WaitFor(() => server.Root != null && server.Root.OperationalState != null), "inventory not read");
			return server;
		}

		static bool WaitFor(Func<bool> condition, int milliseconds = 10000)
		{
			var end = DateTime.Now.AddMilliseconds(milliseconds);
			while (DateTime.Now < end)
			{
				if (condition())
					return true;
				Thread.Sleep(50);
			}
			return condition();
		}

		[Fact]
		public void ConnectBuildsInventoryTreeWithStates()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var network = server.NetworkByType(PathType.SonetSdh);
				Assert.Same(server.Root, network.Parents.Single());
				var rings = network.Rings();
				Assert.Equal(new byte[] { 1, 2 }, rings.Select(r => r.RingNo()).ToArray());
				Assert.Equal(new[] { 1, 2 }, rings[0].Nodes().Select(n => n.NodeNo()).ToArray());
				Assert.Equal(3, rings[1].Nodes().Count);

				var node = rings[0].Nodes()[1];
				Assert.Equal("R1N2", node.Name);
				Assert.Equal(NodeID.Pack(PathType.SonetSdh, 1, 2), node.ID());
				Assert.Contains(node.GetUnits(), u => u.Name == "R1N2-T1MX");
				// Every unit the stand-in's data file puts on the node ([units] rows end with the node's name).
				var file = Path.Combine(Path.GetDirectoryName(typeof(global::VistaNetService.CHC16Comm).Assembly.Location), "VistaNetService.network.txt");
				var units = File.ReadLines(file).SkipWhile(l => l.Trim() != "[units]").Skip(1).TakeWhile(l => !l.StartsWith("["))
					.Select(l => l.TrimEnd('\r').Split('\t')).Where(r => r[r.Length - 1] == "R1N2").Select(r => r[0]);
				Assert.Equal(units.OrderBy(n => n), node.GetUnits().Select(u => u.Name).OrderBy(n => n));
				Assert.Equal("R1N2-SERV", node.ServiceUnit().Name);
				Assert.Equal(EntityOperState.Up, node.OperationalState);
				var right = node.RightOpticUnit();
				Assert.Equal("R1N2-R", right.Name);
				Assert.Equal(86412, right.BaseCodeNumber());
				Assert.Equal(OperationalAlarmStatus.Alarm, right.OperationalAlarmStatus());
				Assert.Equal(OperationalAlarmStatus.Normal, node.LeftOpticUnit().OperationalAlarmStatus());
				Assert.Equal(EntityOperState.Disabled, server.GetEntityByID(1010).OperationalState);
			}
		}

		[Fact]
		public void DatapointWriteReachesServiceAndReadsBack()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var session = server.CreateConfigSession("", "operator", "operator", 600).Item1;
				Assert.NotEqual(0, session);
				var unit = (IUnit)server.GetEntityByID(1003);
				int group = unit.GroupIndexByName("Ports");
				int dp = unit.DatapointIndexByName(group, "PortSpeed");

				server.SetDatapointValue((ulong)unit.PhysicalID, (uint)group, (uint)dp, 2, session, "100");
				unit.RefreshSubscription(group);

				Assert.Equal("100", unit.GetGroupData(group)[dp][2]);
				Assert.Equal("1000", unit.GetGroupData(group)[dp][1]);
				Assert.Equal("100", unit.Datapoint(group, dp).Value(2));
				server.KillConfigSession();
			}
		}

		[Fact]
		public void RefreshOfAUnitNotYetReadFetchesTheUnitAndItsGroupData()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var unit = (IUnit)server.GetEntityByID(1003);
				unit.RefreshSubscription(0);
				Assert.NotNull(unit.GetGroupData(0));
			}
		}

		[Fact]
		public void ConfigSessionOpensAndIsKilled()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var refused = server.CreateConfigSession("", "admin", "wrong", 600);
				Assert.Equal(0, refused.Item1);
				Assert.Equal(0x52E, refused.Item2 & 0xFFFF);

				var session = server.CreateConfigSession("", "admin", "admin", 600);
				Assert.NotEqual(0, session.Item1);
				Assert.Equal(session.Item1, server.SessionID);
				Assert.Equal("admin", server.SessionUser);
				Assert.True(server.IsAdminSession(session.Item1));
				Assert.True(server.SessionExpireTime > DateTime.Now);

				server.KillConfigSession();

				Assert.Equal(0, server.SessionID);
				Assert.False(server.IsAdminSession(session.Item1));
			}
		}

		[Fact]
		public void ActiveAlarmsHistoryAndActivitiesList()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var r2n3 = NodeID.Pack(PathType.SonetSdh, 2, 3);
				var active = server.GetActiveAlarms(r2n3, r2n3).ToList();
				Assert.Contains(active, a => a.UnitPhysicalName == "R2N3-T1MX" && a.IsSet);
				Assert.All(active, a => Assert.Equal(r2n3, a.ID));
				Assert.Contains(server.GetActiveAlarms(0, 0), a => a.UnitPhysicalName == "R1N2-R");

				var history = server.HistoricalAlarms(0, 0, new DateTime(2026, 1, 1), DateTime.Now.AddDays(1), false).ToList();
				Assert.Contains(history, a => a.UnitPhysicalName == "R2N1-SERV" && !a.IsSet && a.RepeatCount == 3);

				server.LogActivity(ActionType.OptionChanged, "Audible alarms", "off");
				var activities = server.HistoricalActivities(0, 0, DateTime.Now.AddMinutes(-5), DateTime.Now.AddMinutes(5));
				Assert.Contains(activities, a => a.Action == ActionType.OptionChanged && a.Description == "Audible alarms" && a.Details == "off");
			}
		}

		[Fact]
		public void ChangeInServiceRaisesSignatureChanged()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			using (var other = Connect(log))
			{
				var changed = new AutoResetEvent(false);
				server.SignatureChanged += () => changed.Set();
				changed.WaitOne(2000);
				changed.Reset();

				var alias = "East ring " + Guid.NewGuid().ToString("N").Substring(0, 6);
				other.GetEntityByID(11).Alias = alias;

				Assert.True(changed.WaitOne(5000));
				Assert.True(WaitFor(() => server.GetEntityByID(11).Alias == alias));
			}
		}

		[Fact]
		public void UnitUnknownToServiceGivesTheCodesError()
		{
			using (var log = new TextLogProvider(null))
			using (var server = Connect(log))
			{
				var session = server.CreateConfigSession("", "admin", "admin", 600).Item1;
				var unit = (IUnit)server.GetEntityByID(1012);
				server.QueueDiscovery(true, false, false, "R2N2", session);
				try
				{
					Assert.True(WaitFor(() => server.GetEntityByID(111) == null));
					var ex = Assert.Throws<Exception>(() => unit.Address);
					Assert.Equal("could not get unit from server", ex.Message);
				}
				finally
				{
					// The ring's discovery finds the erased node under it.
					server.QueueDiscovery(false, true, false, "Ring 2", session);
					server.KillConfigSession();
				}
				Assert.True(WaitFor(() => server.GetEntityByID(111) != null));
			}
		}
	}
}
