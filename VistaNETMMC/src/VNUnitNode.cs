/*
 * Abstract base for unit tree nodes that derives a mode label, Input or Output, from the vendor
 * object identifier of the left-most entity.
 */
using System;
using VALREVEX.Extensions;
using VALREVEX.Service;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET
{
	internal abstract class VNUnitNode : VNNodeBase
	{
		public VNUnitNode()
            : base(false)
		{
		}

        public override string ModeText
        {
            get
            {
                if (Data == null)
                    throw new Exception("Data not set");

                IPhysicalEntity entity = Data.LeftMost();
                if (entity == null)
                    throw new Exception("Data has no entities or is not a unit");

                if (entity == null) throw new ArgumentNullException("unit");
                uint[] unitType = null;
                // The vendor type must match the lenMuxUnits identifier and yield at least five
                // components; otherwise an exception is thrown.
                if (!entity.VendorType.Match(ObjectIdentifiers.lenMuxUnits, out unitType))
                    throw new Exception("Object identifier does not match IUnit");
                if (unitType.Length < 5)
                    throw new Exception("Invalid object identifier for unit");

                // Only one value in component 2 is recognised. With component 3 equal to 1 or 2,
                // component 4 of 1 gives "Input" and 2 gives "Output", so [.., .., 86412, 2, 1]
                // gives "Input". Any other combination returns null.
                if (unitType[2] == 86412u)
                {
                    if (unitType[3] == 1u ||
                        unitType[3] == 2u)
                    {
                        if (unitType[4] == 1u)
                            return "Input";
                        else if (unitType[4] == 2u)
                            return "Output";
                    }
                }

                return null;
            }
        }
	}
}
