/*
 * Holds tie details for a JVT port. VT, JVT, SpeCbw and JifPort start at -1 and CableStatus at
 * "-", while ID, Ring and Node start at 0.
 */
namespace TrafficAnalyser
{
  public class JvtTie
  {
    public JvtTie()
    {
      ID = 0;
      Ring = 0;
      Node = 0;
      VT = -1;
      JVT = -1;
      SpeCbw = -1;
      JifPort = -1;
      CableStatus = "-";
    }

    public string CableStatus { get; set; }

    public int ID { get; set; }

    public int JVT { get; set; }

    public int JifPort { get; set; }

    public uint Node { get; set; }

    public uint Ring { get; set; }

    public int SpeCbw { get; set; }

    public int VT { get; set; }
  }
}
