// Vendor type OIDs of the inventory entities (VALREVEX.Service.ObjectIdentifiers). The service
// writes them in column 3 of its Inventory rows; COM.Server and the snap-in pick the entity class
// from them. Their values appear nowhere in the repository: they sit under the example
// enterprise number 32473 (RFC 5612).
//   vnEntPhysicalType.<vnEntPhysicalTypes>[.<subtype>].<index>
//   network:  vnEntPhysicalTypeNetwork.<PathType>
//   ring:     vnEntPhysicalTypeRingGroup.<packed ring ID>
//   node:     vnEntPhysicalTypeNode.<packed node ID>
//   port:     vnEntPhysicalTypePort.<PortType>
//   mux unit: lenMuxUnits.<base code>.<type ID>.<option>.<version>.<permanent ID>
using Lextm.SharpSnmpLib;

namespace VALREVEX.Service
{
	public static class ObjectIdentifiers
	{
		public static readonly ObjectIdentifier vendor = new ObjectIdentifier("1.3.6.1.4.1.32473");
		public static readonly ObjectIdentifier vnEntPhysicalType = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1");
		public static readonly ObjectIdentifier vnEntPhysicalTypeRoot = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.1");
		public static readonly ObjectIdentifier vnEntPhysicalTypeCraft = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.2");
		public static readonly ObjectIdentifier vnEntPhysicalTypeLocal = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.3");
		public static readonly ObjectIdentifier vnEntPhysicalTypeNetwork = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.4");
		public static readonly ObjectIdentifier vnEntPhysicalTypeRingGroup = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.5.1");
		public static readonly ObjectIdentifier vnEntPhysicalTypeNode = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.6.1");
		public static readonly ObjectIdentifier vnEntPhysicalTypePath = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.7");
		public static readonly ObjectIdentifier vnEntPhysicalTypePort = new ObjectIdentifier("1.3.6.1.4.1.32473.1.1.8");
		public static readonly ObjectIdentifier lenMuxUnits = new ObjectIdentifier("1.3.6.1.4.1.32473.2.1");
		public static readonly ObjectIdentifier jpaxUnits = new ObjectIdentifier("1.3.6.1.4.1.32473.2.2");
	}
}
