namespace TrafficAnalyser
{
	/// <summary>
	/// Ordered from high-rate SONET signals down to a single 64k voice channel.
	/// </summary>
	public enum TrafficTypes
		{
		None = 0,
		STS_12c = 1,		// SONET STS 12c
		STS_3c = 2,			// SONET STS 3c
		STS1_Bulk = 3,		// SONET STS 1 - not payload mapped
		STS1_VT = 4,		// SONET STS 1 - Virtual Tributary payload defined
		DS0 = 5,			// DS0 - 64k digital signal
		SpeTug3 = 6,		// SDH TUG-3 traffic
		};
}
