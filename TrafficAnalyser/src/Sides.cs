/*
 * Side flags in which Both is Left|Right, value 3, and None is 0.
 */
namespace TrafficAnalyser
{
	public enum Sides { Right = 1, Left = 2, Both = Left|Right, None = 0 };
}
