/*
 * Represents the local-connections tree node. Its icon follows the primary entity's alarm status,
 * and its security mode is parsed from a URI of the primary entity's first parent.
 */
using System;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal class VNLocalNode : VNNodeBase
	{
		public VNLocalNode()
            : base(false)
		{
		}

        public override VALREVEX.TreeNodeTypes TreeNodeType
        {
            get { return VALREVEX.TreeNodeTypes.Local; }
        }

        public override VALREVEX.Service.Enums.TreeNodeImages NodeIcon
        {
            get { return IconTables.LocalTree[(int)this.PrimaryEntity.OperationalAlarmStatus()]; }
        }

        public override int SecurityMode
        {
            get
            {
                if (PrimaryEntity.Parents != null && PrimaryEntity.Parents.Count > 0)
                {
                    var connectionString = "";
                    // Only the last URI in the list survives the loop. With no parents or no URIs
                    // the string stays empty and the mode is 0.
                    foreach (var uri in PrimaryEntity.Parents[0].Uris)
                    {
                        connectionString = uri;
                    }

                    if (connectionString.Contains("secure"))
                    {
                        var stringPos = connectionString.IndexOf("secure");
                        var subStr = connectionString.Substring(stringPos);
                        // The two flags are read at fixed offsets 7 and 9 from the start of
                        // "secure". For example, a tail "secure=1,0" gives encrypt true and mac
                        // false and returns 1, while "secure=1,1" returns 2. Fewer than ten
                        // characters from that point make Substring throw.
                        var encrypt = subStr.Substring(7, 1) == "1" ? true : false;
                        var mac = subStr.Substring(9, 1) == "1" ? true : false;
                        if (encrypt)
                        {
                            if (!mac)
                            {
                                return 1;
                            }
                            else
                            {
                                return 2;
                            }
                        }
                    }
                }

                // This is also the result whenever the encrypt flag is not "1", whatever the mac
                // flag holds.
                return 0;
            }
        }

        public override string NodeText
        {
            get { return "Local Connections"; }
        }
	}
}
