namespace TrafficAnalyser
{
    using System.Linq;

    /// <summary>
    /// Splits packed element IDs: the node number is the low 20 bits and the ring number the next
    /// 8.
    /// </summary>
    public struct Static
	{
		/// <summary>
		/// Gets the node from ID.
		/// </summary>
		/// <param name="value">The value.</param>
		/// <returns></returns>
		public static uint GetNodeFromID(ulong value)
		{
			// Example: the ID 0x0230_0005 gives node 5 and ring 0x23.
			return (uint)value & 0x000FFFFF;
		}

		/// <summary>
		/// Gets the ring from ID.
		/// </summary>
		/// <param name="value">The value.</param>
		/// <returns></returns>
		public static uint GetRingFromID(ulong value)
		{
			return (uint)(value >> 20) & 0xFF; //0x0FF00000
		}
	}
}
