using System.Collections.Generic;
using TrafficAnalyser.Helpers;

namespace TrafficAnalyser.ReportBase
{
    /// <summary>
    /// Base of every report of the ReportAnalyser plug-in. The ribbon creates each non-abstract
    /// subclass through its public parameterless constructor and files it into a menu by
    /// Orientation; the wizard reads the Show*/Allow* flags and UnitLevel; the controller calls
    /// Calculate with the wizard's parameters and then shows GetColumns/GetDataItems as a document
    /// of ReportType.
    /// </summary>
    public abstract class ReportAnalyserBase
    {
        public enum ReportTypes
        {
            Grid,
            PieChart,
            NodeDetails,
            Summary
        }

        public enum ReportOrientation
        {
            CircuitTrace,
            Utilization,
            ATR,
            Traffic,
            Physical,
            Performance
        }

        protected ReportAnalyserBase()
        {
            GenericTitle = string.Empty;
            Description = string.Empty;
            Category = string.Empty;
            RingAlias = string.Empty;
            ReportType = ReportTypes.Grid;
            UnitLevel = Unit.UnitLevels.All;
            ShowRingsList = true;
            AllowMultipleRings = false;
            AllowMultipleNodes = true;
            Columns = new List<Column>();
            DataItems = new List<List<object>>();
        }

        /// <summary>
        /// The report class name; it also names the registry key of the report's column settings.
        /// </summary>
        public string Name
        {
            get { return GetType().Name; }
        }

        public string GenericTitle { get; protected set; }
        public string Description { get; protected set; }
        public string Category { get; protected set; }
        public int ReportHierarchy { get; protected set; }
        public ReportOrientation Orientation { get; protected set; }
        public ReportTypes ReportType { get; protected set; }

        /// <summary>
        /// Alias of the ring(s) the last Calculate used, shown in the document title.
        /// </summary>
        public string RingAlias { get; protected set; }

        public bool ShowExtendedWizard { get; protected set; }
        public bool AllowMultipleRings { get; protected set; }
        public bool AllowMultipleNodes { get; protected set; }
        public bool ShowRingsList { get; protected set; }
        public bool ShowNodesList { get; protected set; }
        public bool ShowUnitsList { get; protected set; }
        public bool ShowPortsList { get; protected set; }
        public bool ShowSidesList { get; protected set; }
        public bool ShowTrafficTypesList { get; protected set; }
        public bool ShowStsList { get; protected set; }
        public bool ShowLineVtList { get; protected set; }
        public bool ShowLineDs0List { get; protected set; }

        /// <summary>
        /// The level whose unit types the wizard offers (Ring.GetUnitTypes).
        /// </summary>
        public Unit.UnitLevels UnitLevel { get; protected set; }

        protected List<Column> Columns { get; set; }
        protected List<List<object>> DataItems { get; set; }

        /// <summary>
        /// Computes the report from the loaded rings and the wizard's parameters into Columns and
        /// DataItems (one list of cell values per row, in column order).
        /// </summary>
        public abstract void Calculate(Dictionary<ulong, Ring> rings, List<Parameter> parameters);

        public virtual string GetReportTitle()
        {
            return GenericTitle;
        }

        public List<Column> GetColumns()
        {
            return Columns;
        }

        public List<List<object>> GetDataItems()
        {
            return DataItems;
        }
    }
}
