/*
 * Groups CBW port and STS1 lists with an image number; both lists start empty, and ImageNumber
 * stays null until set.
 */
using System.Collections.Generic;

namespace TrafficAnalyser
{
  public class OpticConfigImage
  {
    public OpticConfigImage()
    {
      CbwPorts = new List<CbwPort>();
      STS1s = new List<Sts1>();
    }

    public List<CbwPort> CbwPorts { get; set; }

    public List<Sts1> STS1s { get; set; }

    public string ImageNumber { get; set; }
  }
}
