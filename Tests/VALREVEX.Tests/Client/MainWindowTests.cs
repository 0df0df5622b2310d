using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using Xunit;

namespace VALREVEX.Tests.Client
{
  [CollectionDefinition("ClientEngine", DisableParallelization = true)]
  public class ClientEngineCollection { }

  /// <summary>
  /// The client's jobs behind the licence check: CH7Engine with COM.Server on the service stand-in, as CEntry
  /// creates them after CheckLicense.
  /// </summary>
  [Collection("ClientEngine")]
  public class MainWindowTests
  {
    /// <summary>The stand-in's shared state (internal to it), for what the client cannot read back.</summary>
    static object StandIn(string field, string key = null)
    {
      var type = typeof(VistaNetService.CHC16Comm).Assembly.GetType("VistaNetService.ServiceState");
      var state = type.GetProperty("Instance", BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic).GetValue(null, null);
      if (field == null) return state;
      var value = type.GetField(field).GetValue(state);
      return key == null ? value : ((IDictionary)value)[key];
    }

    static IEnumerable<IPhysicalEntity> Entities(IPhysicalEntity e)
    {
      yield return e;
      foreach (var c in e.Children.Values)
        foreach (var d in Entities(c))
          yield return d;
    }

    [Fact]
    public void TheEngineOpensMainFormWithTheStandInsNetworkTree()
    {
      ClientBehindLicence.Run(client =>
      {
        Assert.Same(client.Engine, CH7Engine.Engine);
        Assert.True(client.Main.Visible);
        var expected = Entities(client.Server.Root).Select(e => e.PhysicalID).OrderBy(i => i);
        var shown = client.AllTreeNodes().Select(n => ((IPhysicalEntity)n.Tag).PhysicalID).OrderBy(i => i);
        Assert.Equal(expected, shown);
        Assert.Contains(client.AllTreeNodes(), n => n.Text == "R2N3-T1MX");

        // Only the units with an alarm status (and the nodes, rings and network above them).
        var alarmed = Entities(client.Server.Root).OfType<IUnit>()
          .Where(u => u.AlarmStatus.HasValue && u.AlarmStatus != EntityAlarmStatus.noAlarm && u.AlarmStatus != EntityAlarmStatus.invalidAlarmStatus)
          .Select(u => u.PhysicalID).OrderBy(i => i).ToList();
        Assert.NotEmpty(alarmed);
        client.Main.ShowUnitsWithAlarms = true;
        var units = client.AllTreeNodes().Where(n => n.Tag is IUnit).Select(n => ((IUnit)n.Tag).PhysicalID).OrderBy(i => i);
        Assert.Equal(alarmed, units);
        client.Main.ShowUnitsWithAlarms = false;
      });
    }

    [Fact]
    public void SelectUnitFromASecondInstanceSelectsTheUnit()
    {
      ClientBehindLicence.Run(client =>
      {
        // What Static.SendCopyData puts in the WM_COPYDATA message of the second instance.
        byte[] text = Encoding.Unicode.GetBytes("select-unit:R2N2-GBE16\0");
        IntPtr buffer = Marshal.AllocHGlobal(text.Length);
        IntPtr data = Marshal.AllocHGlobal(Marshal.SizeOf(typeof(Static.COPYDATASTRUCT)));
        try
        {
          Marshal.Copy(text, 0, buffer, text.Length);
          Marshal.StructureToPtr(new Static.COPYDATASTRUCT { cbData = text.Length, lpData = buffer }, data, false);
          var message = Message.Create(client.Main.Handle, 0x004A, IntPtr.Zero, data);
          var args = new object[] { message };
          typeof(MainForm).GetMethod("WndProc", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(client.Main, args);
          Assert.Equal((IntPtr)1, ((Message)args[0]).Result);
        }
        finally
        {
          Marshal.FreeHGlobal(data);
          Marshal.FreeHGlobal(buffer);
        }
        Assert.Equal("R2N2-GBE16", client.Main.SelectedEntity.Name);

        // CEntry passes its own --select-unit through IClientForm.UserMessage.
        client.Engine.ClientForm.UserMessage("select-unit:R1N1-L");
        Assert.Equal("R1N1-L", client.Main.SelectedEntity.Name);
      });
    }

    [Fact]
    public void TheFirstRun247QuestionSetsThePCOnTheService()
    {
      ClientBehindLicence.Run(client =>
      {
        var settings = (IDictionary)StandIn("Settings");
        var saved = new[] { "ThisIs247PC", "ResourceAutoClose" }.ToDictionary(k => k, k => settings.Contains(k) ? settings[k] : null);
        // A first run: no designation yet, and the PC not used as non-24/7 (another test may have set that).
        lock (StandIn("Sync")) foreach (var key in saved.Keys) settings.Remove(key);
        try
        {
        Assert.False(client.Server.ThisIs247PCHasBeenSet);

        // Yes needs a login: a cancelled login leaves the PC undesignated and ends the start.
        using (var driver = new FormDriver()
          .On<Ask247PC>(f => f.DialogResult = DialogResult.Yes)
          .On<SessionDlg>(f => f.DialogResult = DialogResult.Cancel)
          .OnMessageBox(DialogResult.Cancel))
        {
          Assert.False(CH7Engine.CheckAndSet247PC(client.Server));
          Assert.Equal("24/7 VistaNET PC", driver.Seen[0]);
        }
        Assert.False(client.Server.ThisIs247PCHasBeenSet);

        // No on a PC used as non-24/7 needs no login.
        client.Server.ResourceAutoClose = true;
        using (var driver = new FormDriver().On<Ask247PC>(f => f.DialogResult = DialogResult.No).OnMessageBox())
        {
          Assert.True(CH7Engine.CheckAndSet247PC(client.Server));
        }
        Assert.True(client.Server.ThisIs247PCHasBeenSet);
        Assert.False(client.Server.ThisIs247PC);
        Assert.True(client.Server.ResourceAutoClose);
        }
        finally
        {
          lock (StandIn("Sync"))
            foreach (var pair in saved)
              if (pair.Value == null) settings.Remove(pair.Key); else settings[pair.Key] = pair.Value;
        }
      });
    }

    [Fact]
    public void ANewAlarmStartsTheSoundLoopAndMutingStopsIt()
    {
      ClientBehindLicence.Run(client =>
      {
        client.Engine.AlarmsSound = true;
        int session = client.Login();
        var unit = Entities(client.Server.Root).OfType<IUnit>().First(u => u.Name == "R1N1-L");
        var txEnable = unit.Groups()[1].DatapointIndexByName("TxEnable");
        Func<object> soundThread = () => FormDriver.Field(client.Engine, "PlaySoundThread");
        try
        {
          FormDriver.Pump(() => false, 500);
          Assert.Null(soundThread());
          client.Server.SetDatapointValue((ulong)unit.PhysicalID, 1, (uint)txEnable, 0, session, "Shutdown");
          Assert.True(FormDriver.Pump(() => soundThread() != null), "no sound loop");

          // Audible Alarms in the Administration menu mutes until restart.
          ((ToolStripMenuItem)FormDriver.Field(client.Main, "AudibleAlarmsMenuItem")).PerformClick();
          Assert.False(client.Engine.AlarmsSound);
          Assert.Null(soundThread());
        }
        finally
        {
          client.Server.SetDatapointValue((ulong)unit.PhysicalID, 1, (uint)txEnable, 0, session, "Enabled");
        }
      });
    }

    [Fact]
    public void DiscoveryAndTheUnitCommandsReachTheStandIn()
    {
      ClientBehindLicence.Run(client =>
      {
        client.Login();
        var main = client.Main;
        int before = client.Server.Discoveries().Count();

        // Rediscover with traffic on the selected ring.
        main.Tree.SelectedNode = client.TreeNodeOf("Ring 2");
        Assert.True(main.Discover(false, true, true));
        var discovery = client.Server.Discoveries().Last();
        Assert.Equal(before + 1, client.Server.Discoveries().Count());
        Assert.Equal("Ring 2", discovery.Range);
        // Stop Discovery stops it while it runs, and it stays stopped.
        Func<DiscoveryState> discoveryState = () => client.Server.Discoveries().Single(d => d.ID == discovery.ID).State;
        Assert.True(FormDriver.Pump(() => discoveryState() == DiscoveryState.Running));
        Assert.True(main.StopDiscovery() >= 1);
        FormDriver.Pump(() => false, 1500);
        Assert.Equal(DiscoveryState.Stopped, discoveryState());

        // Alias: the service renames the node and the tree shows it.
        main.Tree.SelectedNode = client.TreeNodeOf("R1N2");
        Assert.True(main.SetAlias("Depot"));
        Assert.True(FormDriver.Pump(() => client.TreeNodeOf("R1N2").Text == "Depot (R1N2)"));
        Assert.True(main.SetAlias(""));

        // Acknowledge clears the yellow bit of R2N1 (set again afterwards in the stand-in's state).
        var r2n1 = (IPhysicalEntity)client.TreeNodeOf("R2N1").Tag;
        Assert.Equal(EntityAlarmStatus.yellow, r2n1.AlarmStatus & EntityAlarmStatus.yellow);
        main.Tree.SelectedNode = client.TreeNodeOf("R2N1-SERV");
        Assert.True(main.Acknowledge(false));
        Assert.True(FormDriver.Pump(() => (client.Server.GetEntityByID(r2n1.PhysicalID).AlarmStatus & EntityAlarmStatus.yellow) == 0));
        var entity = FormDriver.Field(StandIn("Nodes", "R2N1"), "Entity");
        var state = StandIn(null);
        lock (StandIn("Sync"))
        {
          entity.GetType().GetField("AlarmStatus").SetValue(entity, (int)entity.GetType().GetField("AlarmStatus").GetValue(entity) | 64);
          state.GetType().GetMethod("StateChanged").Invoke(state, null);
        }

        // Reset SU and max hops on the node, set time and refresh SU database on the unit.
        Func<int> resets = () => client.Server.HistoricalActivities(0, ulong.MaxValue, DateTime.Now.AddDays(-1), DateTime.Now.AddDays(1))
          .Count(a => a.Action == ActionType.UnitReset && a.Details == "R2N1");
        int resetsBefore = resets();
        Assert.True(main.ResetSU());
        Assert.Equal(resetsBefore + 1, resets());
        int hops = (int)FormDriver.Field(StandIn("Nodes", "R2N1"), "MaxHops");
        Assert.True(main.SetMaxHops(hops + 1));
        Assert.Equal(hops + 1, FormDriver.Field(StandIn("Nodes", "R2N1"), "MaxHops"));
        Assert.True(main.SetMaxHops(hops));
        var start = DateTime.UtcNow;
        Assert.True(main.SetTime());
        Assert.True((DateTime)FormDriver.Field(StandIn("Units", "R2N1-SERV"), "Time") >= start.AddSeconds(-1));
        var unit = (IUnit)main.SelectedEntity;
        Assert.True(main.RefreshSUDb());
        Assert.NotNull(unit.GetGroupData(0));
      });
    }

    [Fact]
    public void SerialAndModemConnectionsAreListedAddedEditedAndRemoved()
    {
      ClientBehindLicence.Run(client =>
      {
        client.Engine.ShowPortConnections();
        var form = client.Engine.PortsForm;
        Assert.Equal(client.Server.Ports.Count, form.Count);

        uint port;
        using (new FormDriver().On<PortConnectionsEditForm>(f =>
        {
          f.Type = "Modem";
          f.ModemNumber = "5551234";
          f.LocationName = "Depot";
          ((Button)FormDriver.Field(f, "OK_Button")).PerformClick();
        }))
        {
          port = form.AddConnection();
        }
        Assert.NotEqual(0u, port);
        Assert.Equal(client.Server.Ports.Count, form.Count);
        string address = form.AddressOf(port);
        Assert.StartsWith("Modem=", address);
        Assert.Contains("Number=5551234", address);
        Assert.Contains("Location=Depot", address);

        form.SelectPort(port);
        using (new FormDriver().On<PortConnectionsEditForm>(f =>
        {
          Assert.Equal("5551234", f.ModemNumber);
          f.ModemNumber = "5559876";
          ((Button)FormDriver.Field(f, "OK_Button")).PerformClick();
        }))
        {
          Assert.True(form.EditConnection());
        }
        Assert.Contains("Number=5559876", form.AddressOf(port));

        form.SelectPort(port);
        using (new FormDriver().OnMessageBox(DialogResult.Yes))
        {
          Assert.True(form.RemoveConnection());
        }
        Assert.False(client.Server.Ports.ContainsKey(port));
        form.Close();
      });
    }

    [Fact]
    public void RemoteConnectionTakesTheAddressOfThePickedXPortOrTheTypedOne()
    {
      ClientBehindLicence.Run(client =>
      {
        client.Engine.ShowPortConnections();
        var form = client.Engine.PortsForm;
        uint picked, typed;
        using (new FormDriver().On<PortConnectionsEditForm>(f =>
        {
          f.Type = "Remote";
          f.XPortFound(System.Net.IPAddress.Parse("192.0.2.7"), 0x00204A0B0C0DUL);
          ((ComboBox)FormDriver.Field(f, "RemoteAddressComboBox")).SelectedIndex = 0;
          ((Button)FormDriver.Field(f, "OK_Button")).PerformClick();
        }))
        {
          picked = form.AddConnection();
        }
        using (new FormDriver().On<PortConnectionsEditForm>(f =>
        {
          f.Type = "Remote";
          f.RemoteAddress = "198.51.100.4";
          ((Button)FormDriver.Field(f, "OK_Button")).PerformClick();
        }))
        {
          typed = form.AddConnection();
        }
        try
        {
          Assert.StartsWith("IP=192.0.2.7;", form.AddressOf(picked));
          Assert.StartsWith("IP=198.51.100.4;", form.AddressOf(typed));
        }
        finally
        {
          foreach (var port in new[] { picked, typed })
          {
            form.SelectPort(port);
            using (new FormDriver().OnMessageBox(DialogResult.Yes))
              form.RemoveConnection();
          }
          form.Close();
        }
      });
    }

    [Fact]
    public void ActiveServicesListsThePeersAndChatSendsAndShowsMessages()
    {
      ClientBehindLicence.Run(client =>
      {
        using (var log = new TextLogProvider(null))
        using (var other = new global::VALREVEX.Service.Data.COM.Server(log))
        {
          client.Engine.ShowActiveServices();
          Assert.Equal(client.Server.Synchro.RemotePeers, client.Engine.NetViewForm.Peers);

          var received = new List<string>();
          other.Synchro.ChatMessage += (from, msg) => { lock (received) received.Add(msg); };
          var chat = client.Engine.ShowChat();
          chat.Send("hello");
          Assert.True(FormDriver.Pump(() => { lock (received) return received.Any(m => m.EndsWith("hello")); }));

          other.Synchro.SendChatMessage(0, false, "peer", "hi there");
          Assert.True(FormDriver.Pump(() => chat.History.Contains("hi there")));

          // To one peer: the service on this machine, which both sides name by its address.
          int from = 0;
          other.Synchro.ChatMessage += (f, msg) => { if (msg.EndsWith("just you")) from = f; };
          chat.SelectPeer("127.0.0.1");
          chat.Send("just you");
          Assert.True(FormDriver.Pump(() => from != 0));
          other.Synchro.SendChatMessage(from, false, "peer", "answer");
          Assert.True(FormDriver.Pump(() => chat.History.Contains("[127.0.0.1] peer: answer")));
          chat.Close();
          client.Engine.NetViewForm.Close();
        }
      });
    }
  }
}
