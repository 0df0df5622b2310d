/*
 * Represents the modem-connections tree node, with fixed text and an icon chosen from the modem
 * table by the primary entity's operational alarm status.
 */
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNModemNode : VNNodeBase
	{
		public VNModemNode()
            : base(false)
		{
		}

        public override VALREVEX.TreeNodeTypes TreeNodeType
        {
            get { return VALREVEX.TreeNodeTypes.Modem; }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.ModemTree[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
        }

        public override string NodeText
        {
            get { return "Modem Connections"; }
        }
	}
}
