namespace TrafficAnalyser.Helpers
{
    /// <summary>
    /// One column of a report. Required columns cannot be hidden; NodeCounter columns count
    /// something per node and show the node alias in their header when node aliases are on.
    /// </summary>
    public class Column
    {
        public enum ColumnTypes
        {
            Normal,
            NodeCounter
        }

        /// <summary>
        /// The node a NodeCounter column belongs to.
        /// </summary>
        public class NodeInformation
        {
            public NodeInformation()
            {
                NodeAlias = string.Empty;
            }

            public ulong NodeID { get; set; }
            public string NodeAlias { get; set; }
        }

        public Column()
        {
            Header = string.Empty;
            ColumnType = ColumnTypes.Normal;
            NodeInfo = new NodeInformation();
        }

        public Column(string header, bool isRequired = false) : this()
        {
            Header = header;
            IsRequired = isRequired;
        }

        public string Header { get; set; }
        public bool IsRequired { get; set; }

        /// <summary>
        /// Cells of this column are shown with the coloured cell style.
        /// </summary>
        public bool NeedsValueValidation { get; set; }
        public ColumnTypes ColumnType { get; set; }
        public NodeInformation NodeInfo { get; set; }
    }
}
