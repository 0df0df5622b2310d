/*
 * Models an optical line unit and maps its unit type to an optic rate. It holds equipment-status
 * readings, sync and trace text, section and line error figures, and an active and a backup config
 * image, all settable by callers. OpticRateByUnitTypeID and SupportsAtr both resolve a numeric
 * type ID through the base class's UnitTypeByUnitTypeID before they switch on the result, and
 * OpticRateAsString turns a rate into display text. As a Unit it reports CBW and JIF physical
 * ports and the Optic unit level.
 */
using System;
using System.Collections.Generic;

namespace TrafficAnalyser
{
	public class OpticUnit : Unit
    {
        /// <summary>
        /// Both limits equal 3, the same threshold SupportsAtr and the VT decoders test with Option
        /// &gt; 3.
        /// </summary>
        public const int HighestOptionForOldOc12 = 3;
        public const int HighestOptionForOldOc3 = 3;

        /// <summary>
        /// Initializes a new instance of the <see cref="OpticUnit"/> class.
        /// </summary>
        /// <param name="id">The id.</param>
        public OpticUnit(ulong id)
            : base(id)
        {
            // Numeric status fields start at 0 and text fields at empty; both config images start
            // null, so callers must check them before use.
            AtrEnabled = false;
            ActiveConfigImage = null;
            BackupConfigImage = null;

            // Equipment Status
            XmtLevel = 0;
            RcvLevel = 0;

            SyncNodeType = String.Empty;
            SyncPriority = String.Empty;
            TimingSource = String.Empty;

            SsmMode = String.Empty;
            SsmXmt = String.Empty;
            SsmRcv = String.Empty;
            Nms = String.Empty;

            TraceXmt = String.Empty;
            TraceRcv = String.Empty;

            FotTemp = 0;
            UnitTemp = 0;

            Laser = 0;
            XmtPll = 0;
            Pwm = 0;
        }

        public enum TrafficType : int
        {
            STS12c = 0,
            STS3c = 1,
            STS1Bulk = 2,
            STS1VT = 3,
            DS0 = 4,
            Invalid = 5
        }

        /// <summary>
        /// Invalid (7) is the fallback from OpticRateByUnitTypeID and from Ring.OpticRate when
        /// nodes disagree; Sts1.Sts1CountByOpticRate maps it and the STM rates to 0.
        /// </summary>
        public enum OpticRates : int
        {
            OC1 = 0,
            OC3 = 1,
            OC12 = 2,
            OC48 = 3,
            STM1 = 4,
            STM4 = 5,
            STM16 = 6,
            Invalid = 7
        }

        /// <summary>
        /// Any value not listed, Invalid included, yields an empty string rather than an exception.
        /// </summary>
        public static string OpticRateAsString(OpticRates rate)
        {
            switch (rate)
            {
                case OpticRates.OC1:
                    return "OC-1";
                case OpticRates.OC3:
                    return "OC-3";
                case OpticRates.OC12:
                    return "OC-12";
                case OpticRates.OC48:
                    return "OC-48";
                case OpticRates.STM1:
                    return "STM-1";
                case OpticRates.STM4:
                    return "STM-4";
                case OpticRates.STM16:
                    return "STM-16";
                default:
                    return string.Empty;
            }
        }

        /// <summary>
        /// Only the seven optic unit types give a rate; any other ID gives Invalid. For example, an
        /// ID that resolves to UnitTypes.Oc12 returns OpticRates.OC12.
        /// </summary>
        public static OpticRates OpticRateByUnitTypeID(int unitypeID)
        {
            UnitTypes unitType = UnitTypeByUnitTypeID(unitypeID);
            switch (unitType)
            {
                case UnitTypes.Oc1:
                    return OpticRates.OC1;
                case UnitTypes.Oc3:
                    return OpticRates.OC3;
                case UnitTypes.Oc12:
                    return OpticRates.OC12;
                case UnitTypes.Oc48:
                    return OpticRates.OC48;
                case UnitTypes.Stm1:
                    return OpticRates.STM1;
                case UnitTypes.Stm4:
                    return OpticRates.STM4;
                case UnitTypes.Stm16:
                    return OpticRates.STM16;
                default:
                    return OpticRates.Invalid;
            }
        }


        public bool AtrEnabled { get; set; }

        public OpticConfigImage BackupConfigImage { get; set; }

        public double FotTemp { get; set; }

        public override bool HasPhysicalPorts
        {
            get { return true; }
        }

        public double Laser { get; set; }


        public OpticConfigImage ActiveConfigImage { get; set; }

        /// <summary>
        /// OC-48 always supports ATR; OC-3 and OC-12 do only when Option is 4 or more, so an OC-12
        /// with option 3 gives false; every other type gives false.
        /// </summary>
        public bool SupportsAtr
        {
            get
            {
                switch (Unit.UnitTypeByUnitTypeID(TypeID))
                {
                    case Unit.UnitTypes.Oc3:
                        if (Option > 3)
                        {
                            return true;
                        }
                        return false;

                    case Unit.UnitTypes.Oc12:
                        if (Option > 3)
                        {
                            return true;
                        }
                        return false;        

                    case Unit.UnitTypes.Oc48:
                        return true;

                    default:
                        return false;
                }        
            }
        }

        public string Nms { get; set; }


        public double Pwm { get; set; }

        public double RcvLevel { get; set; }

        public string SsmMode { get; set; }

        public string SsmRcv { get; set; }

        public string SsmXmt { get; set; }

        public string SyncNodeType { get; set; }

        public string SyncPriority { get; set; }

        public string TimingSource { get; set; }

        public string TraceRcv { get; set; }

        public string TraceXmt { get; set; }

        public double UnitTemp { get; set; }

        public double XmtLevel { get; set; }

        public double XmtPll { get; set; }



        /// <summary>
        /// These four are not set in the constructor, so CvSection and CvLine start at 0 and
        /// BerSection and BerLine start null, unlike the other text fields, which start empty.
        /// </summary>
        public uint CvSection { get; set; } 

        public uint CvLine { get; set; }

        public string BerSection { get; set; }

        public string BerLine { get; set; }

    


        /// <summary>
        /// Returns Optic ports for Optic Unit
        /// </summary>
        /// <returns></returns>
        public override List<PathElement.PortTypes> GetPhysicalPorts()
        {
            // A new list is built on each call, so a caller may change it without affecting other
            // callers.
            return new List<PathElement.PortTypes>
                       {
                           PathElement.PortTypes.Cbw,
                           PathElement.PortTypes.JifPort
                       };
        }

			/// <summary>
			/// Gets the unit level of a Optic unit (Unit.UnitLevels.Optic)
			/// </summary>
			/// <returns></returns>
		public override Unit.UnitLevels GetUnitLevel()
		{
			return UnitLevels.Optic;
		}
    }
}
