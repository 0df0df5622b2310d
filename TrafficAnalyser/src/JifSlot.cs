/*
 * Decodes a slot's packed Value according to the parent unit's type, reporting whether the slot is
 * assigned and which slot number it holds. It also gives per-type slot counts. Slot consults
 * Assigned first, so both read the same Value and ParentUnitType.
 */
using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser.Enums;

namespace TrafficAnalyser
{
  public class JifSlot : PathElement
  {
    /// <summary>
    /// Value starts at 0, which reads as unassigned for every handled type except QuadDs1, where
    /// only 0xff means unassigned.
    /// </summary>
    public JifSlot()
    {
      Value = 0;
      VT = 0;
      VTs = new List<int>();
    }

    public bool Assigned
    {
      // For JifShare and JifDs1, bit 8 must be set and the low three bits must not all be 1, so
      // 0x0B is assigned while 0x0F and 0x03 are not. Types with no case read as unassigned.
      get
      {
        switch( ParentUnitType )
        {
          case Unit.UnitTypes.JifShare:
          {
            if( ( Value & 8 ) == 8 )
              return ( Value & 0x7 ) != 0x7;
            break;
          }
          case Unit.UnitTypes.Cdax:
            return ( Value != 0 );
          case Unit.UnitTypes.Ether10:
          case Unit.UnitTypes.Ether:
          case Unit.UnitTypes.Vm10:
            return ( Value != 0 );

          case Unit.UnitTypes.JifDs1:
            if( ( Value & 8 ) == 8 )
              return ( ( Value & 7 ) != 7 );
            break;

          case Unit.UnitTypes.QuadDs1:
            return( Value != 0xff );
        }

        return false;
      }
    }

    public int Slot
    {
      // Returns -1 when Assigned is false or the type has no case, which includes Ether and
      // Ether10 even when assigned. Cdax and Vm10 return ID; the rest return the low three bits,
      // so 0x0B gives 3.
      get
      {
        switch( ParentUnitType )
        {
          case Unit.UnitTypes.JifShare:
          {
            if( Assigned )
              return (ushort)( Value ) &0x07;
            break;
          }
          case Unit.UnitTypes.Cdax:
          {
            if( Assigned )
              return ( ID );
            break;
          }
          case Unit.UnitTypes.Vm10:
          {
            if( Assigned ) 
              return ID;
            break;
          }
          case Unit.UnitTypes.JifDs1:
          {
            if( Assigned )
              return ( (int)Value & 7 );
            break;
          }
          case Unit.UnitTypes.QuadDs1:
          {
            if( Assigned )
              return( (int)Value & 7 );
            break;
          }
        }
        return -1;
      }
    }

    public int VT { get; set; }

    public List<int> VTs { get; set; }

    public uint Value { get; set; }

    /// <summary>
    /// Unit types not listed give 0 slots.
    /// </summary>
    public static int JifSlotsCountByUnitTypeID( int typeID )
    {
      switch( Unit.JifTypeByTypeID( typeID, JifUnit.JifUnitCategories.All ) )
      {
        case Unit.UnitTypes.Jif:
        case Unit.UnitTypes.JifTie:
        case Unit.UnitTypes.JifDs1:
          return 3;

        case Unit.UnitTypes.JifShare:
        case Unit.UnitTypes.E1:
        case Unit.UnitTypes.QuadDs1:
          return 4;

        case Unit.UnitTypes.Ether:
        case Unit.UnitTypes.JifE1:
        case Unit.UnitTypes.Fdm:
        case Unit.UnitTypes.Cdax:
        case Unit.UnitTypes.Tie:
        case Unit.UnitTypes.Ether10:
        case Unit.UnitTypes.Vm10:
          return 7;

        default:
          return 0;
      }
    }
  }
}
