using System;
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;

namespace VALREVEX
{
	/// <summary>
	/// A view of the main area (MainForm's MainControl, or a view of the console snap-in): it shows
	/// the entity it is given (null: the whole network) from the server it is handed, and stops its
	/// work when it is deactivated.
	/// </summary>
	public interface IViewControl
	{
		/// <summary>The entity the view shows; set before H7System.</summary>
		IPhysicalEntity Entity { get; set; }

		/// <summary>The server; setting it (re)loads the view.</summary>
		IServer H7System { get; set; }

		void Deactivate();
	}

	/// <summary>
	/// What the views read about the entity they show.
	/// </summary>
	public static class ViewScope
	{
		/// <summary>
		/// The node IDs the entity covers, for the service's alarm and activity queries: the whole
		/// network, the nodes of a network or of a ring, or one node (a unit's node).
		/// </summary>
		public static void NodeRange(IPhysicalEntity entity, out ulong start, out ulong end)
		{
			start = 0;
			end = ulong.MaxValue;
			IUnit unit = entity as IUnit;
			if (unit != null && unit.Node() != null)
				entity = unit.Node();
			INode node = entity as INode;
			if (node != null)
			{
				start = end = node.ID();
				return;
			}
			IRing ring = entity as IRing;
			if (ring != null)
			{
				INetwork network = ring.Parents.OfType<INetwork>().FirstOrDefault();
				PathType type = network == null ? default(PathType) : network.Type();
				start = NodeID.Pack(type, ring.RingNo(), 0);
				end = NodeID.Pack(type, ring.RingNo(), 0xFFFFF);
			}
			INetwork net = entity as INetwork;
			if (net != null)
			{
				start = NodeID.Pack(net.Type(), 0, 0);
				end = NodeID.Pack(net.Type(), 0xFF, 0xFFFFF);
			}
		}

		/// <summary>The units the entity holds (itself for a unit), in tree order.</summary>
		public static IEnumerable<IUnit> Units(IServer server, IPhysicalEntity entity)
		{
			IPhysicalEntity scope = entity ?? server.Root;
			if (scope == null)
				return Enumerable.Empty<IUnit>();
			IEnumerable<IPhysicalEntity> all = new[] { scope }.Concat(scope.Descendants());
			return all.OfType<IUnit>();
		}

		/// <summary>
		/// A unit's records only (by its physical name); everything in the node range otherwise.
		/// </summary>
		public static bool IsUnitRecord(IPhysicalEntity entity, string unitPhysicalName)
		{
			IUnit unit = entity as IUnit;
			return unit == null || unit.Name == unitPhysicalName;
		}
	}
}
