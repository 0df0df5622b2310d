using System;
using System.Diagnostics.CodeAnalysis;
using System.Linq;
using System.Runtime.InteropServices;
using VALREVEX.Extensions;
using VALREVEX.Service.Enums;
using VistaNetService;

namespace VALREVEX.Service.Data
{
	/// <summary>
	/// Represents a datapoint.
	/// This is the Service implementation
	/// </summary>
	internal class Datapoint : IDatapoint
	{
		/// <summary>
		/// Underlying contained datapoint instance
		/// </summary>
		private CH7Datapoint m_H7Datapoint;

		/// <summary>
		/// Backing store for AllowedTags
		/// </summary>
		[SuppressMessage("Microsoft.Performance", "CA1823:AvoidUnusedPrivateFields", Justification = "Reviewed")]
		[SuppressMessage("Microsoft.Performance", "CA1805:DoNotInitializeUnnecessarily", Justification = "Reviewed")]
		private byte[] m_AllowedTags = null;

		/// <summary>
		/// Backing store for AllowedValues
		/// </summary>
		[SuppressMessage("Microsoft.Performance", "CA1805:DoNotInitializeUnnecessarily", Justification = "Reviewed")]
		private string[] m_AllowedValues = null;

		/// <summary>
		/// Construct a new instance from the h7 datapoint
		/// </summary>
		private Datapoint(CH7Datapoint dp)
		{
			m_H7Datapoint = dp;
			// Tags are parsed once, at construction. Convert.ToByte throws on a non-numeric value
			// or one outside 0-255, and the Datapoint is then not created.
			m_AllowedTags = m_H7Datapoint.AllowedTags.SplitVector().Select(s => Convert.ToByte(s)).ToArray();
			m_AllowedValues = m_H7Datapoint.AllowedValues.SplitVector();

			// Description, Name, Units, Access, Type and NumberOfItems are captured once here.
			// UsedForTraffic and InitDpName are still read live from the COM object.
			Description = m_H7Datapoint.Description;
			Name = m_H7Datapoint.Name;
			Units = m_H7Datapoint.Units;
			Access = m_H7Datapoint.Access;
			Type = (DatapointTypes)m_H7Datapoint.Type;
			NumberOfItems = m_H7Datapoint.NumberOfItems;
		}

		/// <summary>
		/// Destructor the datapoint
		/// </summary>
		~Datapoint()
		{
			//COM
			if(m_H7Datapoint != null)
				Marshal.ReleaseComObject(m_H7Datapoint);
			// Clearing the field after the release stops a second ReleaseComObject on the same
			// wrapper.
			m_H7Datapoint = null;
		}

		/// <summary>
		/// Create a new instance from the h7 datapoint
		/// </summary>
		/// <param name="v">The h7 datapoint to use</param>
		public static IDatapoint Create(CH7Datapoint v)
		{
			// A null COM datapoint gives a null IDatapoint, so callers must check the result.
			if(v == null)
				return null;
			return new Datapoint(v);
		}

		/// <summary>
		/// Property: Returns the bytecodes of Datapoints, the possible values and actions on which events and scripts may be assigned.
		/// </summary>
		public byte[] AllowedTags
		{
			get
			{
				// A copy is returned so callers cannot change the array cached at construction.
				return (byte[])m_AllowedTags.Clone();
			}
		}

		/// <summary>
		/// Returns the allowed values description for a given index
		/// </summary>
		public string AllowedValueDescription(int index)
		{
			// The index goes straight to the COM indexed property, so which range is valid is
			// decided by the COM object, not here.
			return m_H7Datapoint.AllowedValueDescription[index];
		}

		/// <summary>
		/// Returns the possible values of Datapoints, on which events and scripts may be assigned.
		/// </summary>
		public string[] AllowedValues
		{
			get
			{
				// A copy is returned for the same reason as AllowedTags, so the cached values stay
				// unchanged.
				return (string[])m_AllowedValues.Clone();
			}
		}

		/// <summary>
		/// Returns the value status
		/// </summary>
		/// <param name="value">The value as a string</param>
		public DatapointValueStatus ValueStatus(string value)
		{
			// The COM result is cast to the enum without any check, so an unlisted number passes
			// through as an undefined enum value.
			return (DatapointValueStatus)m_H7Datapoint.ValueStatus[value];
		}

		/// <summary>
		/// Returns the value tag
		/// </summary>
		/// <param name="value">The value as a string</param>
		public byte ValueTag(string value)
		{
			return m_H7Datapoint.ValueTag[value];
		}

		/// <summary>
		/// This method implements the property: Used for Traffic.
		/// </summary>
		public bool UsedForTraffic { get { return m_H7Datapoint.UsedForTraffic; } }

		/// <summary>
		/// This method implements the property: Description 
		/// </summary>
		public string Description { get; private set; }

		/// <summary>
		/// This method implements the property: Initial Datapoint Name 
		/// </summary>
		public string InitDpName { get { return m_H7Datapoint.InitDpName; } }

		/// <summary>
		/// This method implements the property: Name 
		/// </summary>
		public string Name { get; private set; }

		/// <summary>
		/// This method implements the property: Units 
		/// </summary>
		public string Units { get; private set; }

		/// <summary>
		/// This method implements the property: Access
		/// </summary>
		public byte Access { get; private set; }

		/// <summary>
		/// This method implements the property: Type
		/// </summary>
		public DatapointTypes Type { get; private set; }

		/// <summary>
		/// This method implements the property: NumberofItems
		/// </summary>
		public int NumberOfItems { get; private set; }

		/// <summary>
		/// Calculate the record seperator to use
		/// </summary>
		private static char[] m_RecordSeperator = new[] { '\n' };
	};
}
