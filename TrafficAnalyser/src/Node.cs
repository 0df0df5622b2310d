using System.Collections.Generic;
using System.Linq;
using TrafficAnalyser.Enums;

namespace TrafficAnalyser
{
  /// <summary>
  /// Optic and sync units are referenced by ID into Units, and 0 means none is fitted.
  /// </summary>
  public class Node
  {
    public Node( ulong id )
    {
      ID = id;
      Alias = string.Empty;
      LeftOpticID = 0;
      RightOpticID = 0;
      LeftSyncID = 0;
      RightSyncID = 0;
      RightNodeID = 0;
      CbwTies = new List<NodeTie>();
      Units = new Dictionary<ulong, Unit>();
    }

    public string Alias { get; set; }

    public List<NodeTie> CbwTies { get; set; }

    public ulong ID { get; private set; }

    public OpticUnit LeftOptic
    {
      get
      {
        Unit unit;
        if( LeftOpticID != 0 && Units.TryGetValue( LeftOpticID, out unit ) )
          return unit as OpticUnit;
        return null;
      }
    }

    public ulong LeftOpticID { private get; set; }

    public ulong LeftSyncID { private get; set; }

    public ulong MasterNodeID { private get; set; }

    public uint NodeNumber
    {
      get { return Static.GetNodeFromID( ID ); }
    }

    public OpticUnit.OpticRates OpticRate
    {
      get
      {
        // If only one side resolves to a rate, that rate is used. If the two sides disagree, the
        // result is Invalid.
        if( LeftOpticID == 0 && RightOpticID == 0 )
          return OpticUnit.OpticRates.Invalid;

        OpticUnit opticUnitLeft = LeftOptic;
        OpticUnit opticUnitRight = RightOptic;

        OpticUnit.OpticRates leftOpticRate = ( opticUnitLeft == null ) ? OpticUnit.OpticRates.Invalid : OpticUnit.OpticRateByUnitTypeID( opticUnitLeft.TypeID );
        OpticUnit.OpticRates rightOpticRate = ( opticUnitRight == null ) ? OpticUnit.OpticRates.Invalid : OpticUnit.OpticRateByUnitTypeID( opticUnitRight.TypeID );

        if( leftOpticRate != OpticUnit.OpticRates.Invalid && rightOpticRate != OpticUnit.OpticRates.Invalid && leftOpticRate == rightOpticRate )
          return leftOpticRate;
        
        if( leftOpticRate != OpticUnit.OpticRates.Invalid && rightOpticRate == OpticUnit.OpticRates.Invalid )
          return leftOpticRate;
        
        if( leftOpticRate == OpticUnit.OpticRates.Invalid && rightOpticRate != OpticUnit.OpticRates.Invalid )
          return rightOpticRate;
        
        return OpticUnit.OpticRates.Invalid;
      }
    }

    public List<OpticUnit> OpticUnits
    {
      get
      {
        List<OpticUnit> opticUnits = new List<OpticUnit>();
        OpticUnit left = LeftOptic;
        if( left != null )
          opticUnits.Add( left );

        OpticUnit right = RightOptic;
        if( right != null )
          opticUnits.Add( right );
        return opticUnits;
      }
    }

    public ulong RightNodeID { get; set; }

    public OpticUnit RightOptic
    {
      get
      {
        Unit unit;
        if( RightOpticID != 0 && Units.TryGetValue( RightOpticID, out unit ) )
          return unit as OpticUnit;
        return null;
      }
    }

    public ulong RightOpticID { private get; set; }

    public ulong RightSyncID { private get; set; }

    public Dictionary<ulong, Unit> Units { get; private set; }

    /// <summary>
    /// Finds the unit whose main subpath matches, or failing that, one whose
    /// alternative subpaths contain a match.
    /// </summary>
    public static Unit FindUnitBySubpath( IEnumerable<Unit> units, ulong subpath )
    {
      foreach( Unit unit in units )
      {
        if( unit != null )
        {
          // First we check the main subpath and then we run through the list of alternative
          // subpaths to check for a match. If we get a match, we return the unit.
          if( unit.Subpath.Value == subpath )
            return unit;

          foreach( Subpath v2Subpath in unit.AlternativeSubpaths )
          {
            // An alternative subpath equal to the main one is skipped because it was already
            // compared above.
            if( unit.Subpath.Value != v2Subpath.Value )
            {
              if( subpath == v2Subpath.Value )
                return unit;
            }
          }
        }
      }
      return null;
    }

    /// <summary>
    /// Finds the jif unit dropped from the given optic unit and cbw port.
    /// </summary>
    /// <param name="opticUnit"></param>
    /// <param name="cbwPortId"></param>
    /// <param name="dropVt"></param>
    /// <param name="speDropVt"></param>
    /// <returns></returns>
    public JifUnit FindJifUnit( OpticUnit opticUnit, int cbwPortId, VT dropVt, VT speDropVt )
    {
      // use SPE_VT if there is one since it overrides DROP_VT.
      int unitTypeID = ( speDropVt != null ) ? speDropVt.UnitTypeID : dropVt.UnitTypeID;
      List<Unit> units = GetUnitsByUnitTypeID( unitTypeID );

      byte side = opticUnit.Side;
      byte cbw = CbwPort.SubpathCbwFromCbwPortIndex( cbwPortId, Unit.UnitTypeByUnitTypeID( opticUnit.TypeID ), opticUnit.Option );
      // JifPort and the drop VT ID are zero-based, while subpath fields are one-based. A null
      // dropVt throws here even when speDropVt is given.
      byte jif_port = (byte)( ( speDropVt != null ) ? ( speDropVt.JifPort + 1 ) : ( dropVt.JifPort + 1 ) );
      byte vt = (byte)( dropVt.ID + 1 );

      // The VT level and the two trailing zeros are fixed fields of a jif subpath. Only side,
      // cbw, jif port and VT vary.
      ulong fullSubpath = Subpath.Pack( (byte)Subpath.PathLevel.plVt, side, cbw, jif_port, vt, 0, 0 );
      return FindUnitBySubpath( units, fullSubpath ) as JifUnit;
    }

    /// <summary>
    /// Finds the unit in this node whose main subpath matches.
    /// </summary>
    /// <param name="subpath"></param>
    /// <returns></returns>
    public Unit FindUnitBySubpath( ulong subpath )
    {
      foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
      {
        Unit unit = keyValuePair.Value;
        if( unit != null )
        {
          if( unit.Subpath.Value == subpath )
            return unit;
        }
      }

      return null;
    }

    /// <summary>
    /// Only channel-level units have parents here. Any other level returns an empty list, never
    /// null.
    /// </summary>
    public List<Unit> GetParents( Unit childUnit )
    {
      List<Unit> parentUnitList = new List<Unit>();
      Unit.UnitLevels unitLevel = Unit.UnitLevelByUnitTypeID( childUnit.TypeID );
      if( unitLevel == Unit.UnitLevels.Channel )
      {
        List<Unit> ds0JifUnits = GetJifUnits( JifUnit.JifUnitCategories.DS0 );
        if( ds0JifUnits != null && ds0JifUnits.Count > 0 )
        {
          Subpath subpath = new Subpath( childUnit.Subpath.Value );
          byte dontCare = 0;
          byte dontCare1 = 0;
          byte cbw = 0;
          byte jif = 0;
          byte vt = 0;
          byte dontCare2 = 0;
          byte dontCare3 = 0;
          subpath.Unpack( ref dontCare, ref dontCare1, ref cbw, ref jif, ref vt, ref dontCare2, ref dontCare3 );

          // The channel's own side field is replaced so that DS0 jif units are looked up on the left
          // side first and then the right. This yields up to two parents in that order.
          ulong fullSubpath = Subpath.Pack( (byte)Subpath.PathLevel.plVt, (byte)Sides.Left, cbw, jif, vt, 0, 0 );
          Unit parentUnit = FindUnitBySubpath( ds0JifUnits, fullSubpath );
          if( parentUnit != null )
            parentUnitList.Add( parentUnit );

          fullSubpath = Subpath.Pack( (byte)Subpath.PathLevel.plVt, (byte)Sides.Right, cbw, jif, vt, 0, 0 );
          parentUnit = FindUnitBySubpath( ds0JifUnits, fullSubpath );
          if( parentUnit != null )
            parentUnitList.Add( parentUnit );
        }
      }

      return parentUnitList;
    }

    /// <summary>
    /// Get all the port types for any unit in the node that has physPorts.
    /// </summary>
    /// <returns>A dictionary with the port type as the key, and its name as the value.</returns>
    public Dictionary<int, string> GetPortTypes()
    {
      // This type-name dictionary is built but the method returns only portTypes.
      Dictionary<int, string> units = new Dictionary<int, string>();

      foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
      {
        if( keyValuePair.Value != null )
        {
          Unit unit = keyValuePair.Value;
          if( unit.HasPhysicalPorts )
          {
            if( !units.ContainsKey( unit.TypeID ) )
              units.Add( unit.TypeID, Unit.UnitTypeNameByUnitTypeID( unit.TypeID ) );
          }
        }
      }

      // Keys are the port type enum values. Duplicates across units are added once, and the first
      // name seen is kept.
      Dictionary<int, string> portTypes = new Dictionary<int, string>();

      foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
      {
        if( keyValuePair.Value != null )
        {
          Unit unit = keyValuePair.Value;
          if( unit.HasPhysicalPorts )
          {
            List<PathElement.PortTypes> physPortList = unit.GetPhysicalPorts();
            foreach( PathElement.PortTypes physPort in physPortList )
            {
              if( !portTypes.ContainsKey((int)physPort) )
                portTypes.Add( (int)physPort, PathElement.PortTypeAsString( physPort, true ) );
            }
          }
        }
      }

      return portTypes;
    }

    /// <summary>
    /// Get all the unit types for any unit in the node on the specified level.
    /// </summary>
    /// <returns>A dictionary with UnitTypeID as the key, and UnitTypeName as the value.</returns>
    public Dictionary<int, string> GetUnitTypes( Unit.UnitLevels unitLevel )
    {
      Dictionary<int, string> units = new Dictionary<int, string>();

      foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
      {
        if( keyValuePair.Value != null )
        {
          Unit unit = keyValuePair.Value;
          if( unit.GetUnitLevel() == unitLevel )
          {
            if( !units.ContainsKey( unit.TypeID ) )
              units.Add( unit.TypeID, Unit.UnitTypeNameByUnitTypeID( unit.TypeID ) );
          }
        }
      }

      return units;
    }

    /// <summary>
    /// Get all the unit types for any unit in the node that has ports we can currently
    /// connect to in path trace.
    /// </summary>
    /// <returns>A dictionary with UnitTypeID as the key, and UnitTypeName as the value.</returns>
    public Dictionary<int, string> GetUnitTypesWithPhysPorts()
    {
      Dictionary<int, string> units = new Dictionary<int, string>();

      foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
      {
        if( keyValuePair.Value != null )
        {
          Unit unit = keyValuePair.Value;
          if( unit.HasPhysicalPorts )
          {
            if( !units.ContainsKey( unit.TypeID ) )
              units.Add( unit.TypeID, Unit.UnitTypeNameByUnitTypeID( unit.TypeID ) );
          }
        }
      }

      return units;
    }


    /// <summary>
    /// Port types not handled below return an empty list. Cbw and JifPort both map to optic units.
    /// </summary>
    public List<Unit> GetUnitsByPortTypeID( PathElement.PortTypes portType )
    {
      List<Unit> units = new List<Unit>();

      switch( portType )
      {
        case PathElement.PortTypes.Cbw:
        case PathElement.PortTypes.JifPort:
          {
            // Filter for only Optic Units and add the Unit objects to the list.
            units.AddRange( Units.Where( keyValuePair => keyValuePair.Value != null ).Where( keyValuePair => Unit.IsOpticUnitType( keyValuePair.Value.TypeID ) ).Select( keyValuePair => keyValuePair.Value ) );
            break;
          }
        case PathElement.PortTypes.JvtPort:
          {
            // Filter for only Jif Types with Jvt Ports and add the Unit objects to the list.
            units.AddRange( Units.Where( keyValuePair => keyValuePair.Value != null ).Where( keyValuePair => Unit.IsJifUnitType( keyValuePair.Value.TypeID, JifUnit.JifUnitCategories.JvtPortsOnly ) ).Select( keyValuePair => keyValuePair.Value ) );
            break;
          }
        case PathElement.PortTypes.EtherPort:
          {
            foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
            {
              if( keyValuePair.Value != null )
              {
                Unit.UnitTypes unitType = Unit.UnitTypeByUnitTypeID( keyValuePair.Value.TypeID );
                if( unitType == Unit.UnitTypes.Ether1000 || unitType == Unit.UnitTypes.Ether100 )
                  units.Add( keyValuePair.Value );
              }
            }
            break;
          }
        case PathElement.PortTypes.VPort:
          {
            foreach( KeyValuePair<ulong, Unit> keyValuePair in Units )
            {
              if( keyValuePair.Value != null )
              {
                Unit.UnitTypes unitType = Unit.UnitTypeByUnitTypeID( keyValuePair.Value.TypeID );
                // Only Vm40x, Vm10 and Vm40 carry V ports.
                if( !( unitType == Unit.UnitTypes.Vm40x || unitType == Unit.UnitTypes.Vm10 || unitType == Unit.UnitTypes.Vm40 ) )
                  continue;

                units.Add( keyValuePair.Value );
              }
            }
            break;
          }
        case PathElement.PortTypes.Chan:
          {
            // Filter for only Channel Units and add the Unit objects to the list.
            units.AddRange( Units.Where( keyValuePair => keyValuePair.Value != null ).Where( keyValuePair => Unit.IsChannelUnitType( keyValuePair.Value.TypeID ) ).Select( keyValuePair => keyValuePair.Value ) );
            break;
          }
      }
      return units;
    }

    public List<Unit> GetUnitsByUnitTypeID( int unitTypeID )
    {
      return
        Units.Where( keyValuePair => keyValuePair.Value != null ).Where(
        keyValuePair => keyValuePair.Value.TypeID == unitTypeID ).Select(
        keyValuePair => keyValuePair.Value ).ToList();
    }

    /// <summary>
    /// The category is passed through to Unit.IsJifUnitType, which decides membership.
    /// </summary>
    private List<Unit> GetJifUnits( JifUnit.JifUnitCategories jifUnitCategory )
    {
      return
        Units.Where( keyValuePair => keyValuePair.Value != null ).Where(
        keyValuePair => Unit.IsJifUnitType( keyValuePair.Value.TypeID, jifUnitCategory ) ).Select(
        keyValuePair => keyValuePair.Value ).ToList();
    }
  }
}
