/*
 * Models a unit that always reports physical ports, lists JvtPort as its only physical port type
 * and sits at the Jif unit level, while its slot list maps a zero-based drop VT to a slot number.
 */
using System.Collections.Generic;
using TrafficAnalyser.Enums;

namespace TrafficAnalyser
{
  public class JifUnit : Unit
  {
    public JifUnit( ulong id )
      : base( id )
    {
      // Both lists start empty rather than null, so a lookup before any slot is added returns -1.
      JvtPorts = new List<JvtPort>();
      JifSlots = new List<JifSlot>();
    }

    public enum JifUnitCategories
    {
      All = 0,
      DS0,
      Ether,
      Video,
      JvtPortsOnly,
      Jvt,
      Invalid
    };

    public override bool HasPhysicalPorts
    {
      get { return true; }
    }

    public List<JifSlot> JifSlots { get; set; }
    
    public List<JvtPort> JvtPorts { get; set; }

    /// <summary>
    /// VT is stored one-based while dropVtId is zero-based. Returns -1 when no assigned slot
    /// carries that VT, and the first match wins.
    /// </summary>
    public int GetJifSlotIdForDropVt( int dropVtId )
    {
      int ID = -1;
      foreach( JifSlot jifslot in JifSlots )
      {
        if( jifslot.Assigned )
        {
          if( jifslot.VT - 1 == dropVtId )
          {
            // Slot is -1 for Ether or Ether10 parents even when assigned, so a VT match can still
            // return -1 and end the search.
            ID = jifslot.Slot;
            break;
          }
        }
      }
      return ID;
    }

    public override List<PathElement.PortTypes> GetPhysicalPorts()
    {
      return new List<PathElement.PortTypes>() { PathElement.PortTypes.JvtPort };
    }

    public override UnitLevels GetUnitLevel()
    {
      return UnitLevels.Jif;
    }
  }
}
