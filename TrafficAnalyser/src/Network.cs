/*
 * Holds a company name, empty by default, and an initially empty dictionary of rings keyed by
 * ulong ID.
 */
using System.Collections.Generic;

namespace TrafficAnalyser
{
  class Network
  {
    public Network()
    {
      CompanyName = string.Empty;
      Rings = new System.Collections.Generic.Dictionary<ulong, Ring>();
    }

    public string CompanyName { get; set; }

    public System.Collections.Generic.Dictionary<ulong, Ring> Rings { get; set; }
  }
}
