// TreeNodeExtensions.cs
using System.Collections.Generic;
using System.Linq;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

namespace VALREVEX.Service.Extensions
{
	/// <summary>
	/// The members the snap-in's nodes read from the left/right entity graph
	/// (<see cref="VALREVEX.Service.Structs.TreeNode" />), and the builder of that graph from the
	/// server's inventory.
	/// </summary>
	public static class TreeNodeExtensions
	{
		/// <summary>
		/// The left entity, or the right one where there is no left.
		/// </summary>
		public static IPhysicalEntity LeftMost(this TreeNode node)
		{
			return node.Left ?? node.Right;
		}

		public static string Alias(this TreeNode node)
		{
			IPhysicalEntity entity = node.LeftMost();
			return entity == null ? null : entity.Alias;
		}

		/// <summary>
		/// Sets the alias of the leftmost entity (the entity hands it to the service).
		/// </summary>
		public static void SetAlias(this TreeNode node, string alias)
		{
			IPhysicalEntity entity = node.LeftMost();
			if (entity != null)
				entity.Alias = alias;
		}

		/// <summary>
		/// The name of the network node the element stands in (its own name when it stands in
		/// none).
		/// </summary>
		public static string NodeName(this TreeNode node)
		{
			for (TreeNode n = node; n != null; n = n.Parent)
			{
				INode entity = n.LeftMost() as INode;
				if (entity != null)
					return entity.DisplayName();
			}
			IPhysicalEntity e = node.LeftMost();
			return e == null ? null : e.DisplayName();
		}

		/// <summary>
		/// Builds the graph below an inventory entity. Children stand in relative-position order. A
		/// node's left-side unit and the first right-side unit of the same type are one element
		/// (left and right); a right-side unit without a left one stands on the right.
		/// </summary>
		public static TreeNode ToTreeNode(this IPhysicalEntity entity)
		{
			return Build(entity, null, null);
		}

		static TreeNode Build(IPhysicalEntity left, IPhysicalEntity right, TreeNode parent)
		{
			TreeNode node = new TreeNode { Left = left, Right = right, Parent = parent };
			IPhysicalEntity main = left ?? right;
			node.ParentRelPos = main.ParentRelPosition;
			var children = main.Children.Values.OrderBy(c => c.ParentRelPosition).ToList();
			var partners = new Dictionary<IPhysicalEntity, IPhysicalEntity>();
			var paired = new HashSet<IPhysicalEntity>();
			foreach (IUnit unit in children.OfType<IUnit>().Where(u => (UnitSideTypes)u.Side == UnitSideTypes.LeftSide))
			{
				IUnit partner = children.OfType<IUnit>().FirstOrDefault(u => !paired.Contains(u) &&
					(UnitSideTypes)u.Side == UnitSideTypes.RightSide && u.TypeID() == unit.TypeID());
				if (partner == null)
					continue;
				partners[unit] = partner;
				paired.Add(partner);
			}
			foreach (IPhysicalEntity child in children)
			{
				if (paired.Contains(child))
					continue;
				IUnit unit = child as IUnit;
				if (unit != null && (UnitSideTypes)unit.Side == UnitSideTypes.RightSide)
					node.Children.Add(Build(null, child, node));
				else
				{
					IPhysicalEntity partner;
					partners.TryGetValue(child, out partner);
					node.Children.Add(Build(child, partner, node));
				}
			}
			return node;
		}
	}
}
