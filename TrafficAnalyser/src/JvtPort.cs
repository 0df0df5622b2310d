/*
 * Models a JVT port whose configuration is one packed integer, JvtConfigValue, decoded per parent
 * unit type into assignment, mode and priority. Static helpers turn a port index into a letter, a
 * mode into display text, a subpath into a port index and a unit type ID into a port count.
 * Channels and JvtTieInfo start as empty objects rather than null.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser.Enums;

namespace TrafficAnalyser
{
  public class JvtPort : PathElement
  {
    public enum JvtModes
    {
      Disabled,
      BulkTie,
      BulkDrop,
      ShareTie,
      ShareDrop,
      Share,
      T1,
      BITs,
      Optic,
      Invalid
    }

    public enum PriorityTypes
    {
      Left,
      Right,
      Invalid
    }

    public JvtPort()
    {
      NmsChannel = 0;
      Online = false;
      JvtConfigValue = -1;
      Status = "-";
      JvtTieInfo = new JvtTie();
      Channels = new List<Channel>();
    }

    /// <summary>
    /// JifShare and JifDs1 test bit 8. Cdax treats low bits equal to 7 as unassigned, and QuadDs1
    /// treats a low byte of 0xff as unassigned. Other types report false.
    /// </summary>
    public bool Assigned
    {
      get
      {
        switch( ParentUnitType )
        {
          case Unit.UnitTypes.JifShare: return ( ( JvtConfigValue & 8 ) == 8 );
          case Unit.UnitTypes.Cdax: return ( ( JvtConfigValue & 7 ) != 7 );
          case Unit.UnitTypes.QuadDs1: return ( ( JvtConfigValue & ( byte ) 0xff ) != 0xff );
          case Unit.UnitTypes.JifDs1: return ( ( JvtConfigValue & 8 ) == 8 );
        }
        return false;
      }
    }

    public List<Channel> Channels { get; set; }

    public int JvtConfigValue { get; set; }

    public JvtTie JvtTieInfo { get; set; }

    public JvtModes Mode
    {
      // JifShare decodes only bits 64 and 128, and its four cases cover every combination. Cdax
      // decodes the low three bits, where 6 falls to Invalid. Example: 0xD8 gives BulkTie on
      // JifShare, while on Cdax 0xD8 & 7 = 0 gives BulkDrop.
      get
      {
        switch( ParentUnitType )
        {
          case Unit.UnitTypes.JifShare:
            {
              switch( JvtConfigValue & 192 ) // skip the priority bit.
              {
                case 0: return JvtModes.Share;
                case 64: return JvtModes.BulkDrop;
                case 128: return JvtModes.ShareTie;
                case 192: return JvtModes.BulkTie;
                default: return JvtModes.Invalid;
              }
            }

          case Unit.UnitTypes.Cdax:
            {
              switch( JvtConfigValue & 7 )
              {
                case 7: return JvtModes.Disabled;
                case 0: return JvtModes.BulkDrop;
                case 1: return JvtModes.BulkTie;
                case 2: return JvtModes.ShareDrop;
                case 3: return JvtModes.ShareTie;
                case 4: return JvtModes.T1;
                case 5: return JvtModes.Optic;
                default: return JvtModes.Invalid;
              }
            }
          default: return JvtModes.Invalid;
        }
      }
    }

    public uint NmsChannel { get; set; }

    public bool Online { get; set; }

    public PriorityTypes Priority
    {
      // Both handled types read bit 16: set means Left and clear means Right, so 0xD8 reads Left.
      get
      {
        switch( ParentUnitType )
        {
          case Unit.UnitTypes.JifShare:
            {
              if( ( JvtConfigValue & 16 ) != 16 )
                return PriorityTypes.Right;
              return PriorityTypes.Left;
            }

          case Unit.UnitTypes.Cdax:
            {
              if( ( JvtConfigValue & 16 ) != 16 )
                return PriorityTypes.Right;
              return PriorityTypes.Left;
            }

          default: return PriorityTypes.Invalid;
        }
      }
    }

    public string Status { get; set; }

    /// <summary>
    /// Letters count down from 'S', so port 0 is S, 1 is R and 2 is Q. Negative indices give "?",
    /// and lMsg adds a "Port " prefix.
    /// </summary>
    public static string GetJvtLetter( int jvt, bool lMsg )
    {
      if( jvt < 0 )
        return "?";

      if( lMsg )
        return "Port " + Convert.ToChar( 'S' - jvt );
      return Convert.ToString( Convert.ToChar( 'S' - jvt ) );
    }

    public static string JvtModeAsString( JvtModes mode )
    {
      switch( mode )
      {
        case JvtModes.Disabled: return "-";
        case JvtModes.BulkTie: return "Bulk Tie";
        case JvtModes.BulkDrop: return "Bulk Drop";
        case JvtModes.ShareTie: return "Share Tie";
        case JvtModes.ShareDrop: return "Share Drop";
        case JvtModes.Share: return "Share";
        case JvtModes.T1: return "T1";
        case JvtModes.BITs: return "BITs-out";
        case JvtModes.Optic: return "Optic";
        case JvtModes.Invalid: default: return "-";
      }
    }

    /// <summary>
    /// Converts the 1-based XVt to a 0-based index. On Cdax, values above 15 subtract 16 instead,
    /// so XVt 17 gives 1 and XVt 3 gives 2.
    /// </summary>
    public static int JvtPortIndexFromUnitSubpath( Unit.UnitTypes parentUnitType, Subpath subpath )
    {
      switch( parentUnitType )
      {
        case Unit.UnitTypes.Cdax:
          {
            int id = subpath.XVt;

            if( id > 15 )
              return id - 16;
            return ( id - 1 );
          }
        default:
          return ( subpath.XVt - 1 );
      }
    }

    /// <summary>
    /// Resolves the type through Unit.JifTypeByTypeID over all categories; unlisted types return 0
    /// ports.
    /// </summary>
    public static int JvtPortsCountByUnitTypeID( int typeID )
    {
      switch( Unit.JifTypeByTypeID( typeID, JifUnit.JifUnitCategories.All ) )
      {
        case Unit.UnitTypes.Jif:
        case Unit.UnitTypes.JifTie:
        case Unit.UnitTypes.JifDs1:
        case Unit.UnitTypes.JifE1:
          return 3;

        case Unit.UnitTypes.JifShare:
        case Unit.UnitTypes.Cdax:
        case Unit.UnitTypes.E1:
        case Unit.UnitTypes.QuadDs1:
          {
            return 4;
          }

        case Unit.UnitTypes.Vm10:
          {
            return 2;
          }
      }
      return 0;
    }
  }
}
