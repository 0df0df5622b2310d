namespace TrafficAnalyser
{
    /// <summary>
    /// One STS-1 time slot; Value is the raw setting that IsBulk decodes according to the parent
    /// optic unit.
    /// </summary>
    public class Sts1 : PathElement
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="Sts1"/> class.
        /// </summary>
        public Sts1()
        {
            Value = 0;
        }

        /// <summary>
        /// Sts1CountByOpticRate is used because enums cannot be accessed using brackets
        /// </summary>
        /// <param name="opticRate"></param>
        /// <returns></returns>
        public static int Sts1CountByOpticRate(OpticUnit.OpticRates opticRate)
        {
            // Rates not listed here, including all STM rates and Invalid, give 0, which leaves the
            // STS selection lists empty.
            switch (opticRate)
            {
                case OpticUnit.OpticRates.OC1:
                    return 1;
                case OpticUnit.OpticRates.OC3:
                    return 3;
                case OpticUnit.OpticRates.OC12:
                    return 12;
                case OpticUnit.OpticRates.OC48:
                    return 48;
                default:
                    return 0;
            }
        }

		/// <summary>
		/// Returns -1 for a missing or negative slot. On OC-48 the STS-1 inside its STS-3 is
		/// widened to a ring-wide index: STS-3 2, STS-1 1 gives 2*3+1 = 7.
		/// </summary>
		public static int Sts1FromCbwSlot(CbwSlot slot, OpticUnit.OpticRates opticRate)
		{
			if (slot == null || slot.ID < 0)
			{
				return -1;
			}
			return (opticRate != OpticUnit.OpticRates.OC48) ? slot.Sts1 : (slot.Sts3 * 3) + slot.Sts1;
		}

		public static int Sts1FromCbwVt(VT vt, OpticUnit.OpticRates opticRate)
		{
			if (vt == null || vt.ID < 0)
			{
				return -1;
			}

			// Gives -1 when the VT is null or has a negative ID, and also passes through -1 from
			// the VT's own Sts1 and Sts3 decoding. For example STS-3 3 with STS-1 2 gives 11.
			return (opticRate != OpticUnit.OpticRates.OC48) ? vt.Sts1 : (vt.Sts3 * 3) + vt.Sts1;
		}

    	/// <summary>
        /// Gets a value indicating whether this instance is bulk.
        /// </summary>
        /// <value>
        /// 	<c>true</c> if this instance is bulk; otherwise, <c>false</c>.
        /// </value>
        public bool IsBulk
        {
            get
            {
                // Each parent type marks bulk traffic with a different raw value: on newer OC-3
                // only 0 means bulk, on OC-12 any value other than 0 and 255 does, and on OC-48
                // any value except 1 does.
                switch (ParentUnitType)
                {
                    case Unit.UnitTypes.Oc1:
                        return false;

                    case Unit.UnitTypes.Oc3:
                        if (ParentUnitOption > 3)
                        {
                            return Value != 0 ? false : true;
                        }
                        return false;

                    case Unit.UnitTypes.Oc12:
                        return Value != 0 && Value != 255 ? true : false;

                    case Unit.UnitTypes.Oc48:
                        return Value != 1  ? true : false;

                    default:
                        return false;
                }
            }
        }


        /// <summary>
        /// Gets or sets the value.
        /// </summary>
        /// <value>
        /// The value.
        /// </value>
        public uint Value { get; set; }

    }
}
