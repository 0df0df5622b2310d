// Stand-in for SharpSnmpLib's ObjectIdentifier (see README): a dotted numeric OID with parsing,
// equality and its numerical form; only what 002 and 009 use.
using System;
using System.Linq;

namespace Lextm.SharpSnmpLib
{
	public sealed class ObjectIdentifier : IEquatable<ObjectIdentifier>
	{
		private readonly uint[] m_Numbers;

		/// <summary>Parses a dotted OID such as "1.3.6.1"; a leading dot is allowed.</summary>
		public ObjectIdentifier(string text)
		{
			if (text == null)
				throw new ArgumentNullException("text");
			var trimmed = text.Trim();
			if (trimmed.StartsWith("."))
				trimmed = trimmed.Substring(1);
			if (trimmed.Length == 0)
				throw new ArgumentException("empty object identifier", "text");
			m_Numbers = trimmed.Split('.').Select(s =>
			{
				uint n;
				if (!uint.TryParse(s, out n))
					throw new ArgumentException("invalid object identifier: " + text, "text");
				return n;
			}).ToArray();
		}

		public ObjectIdentifier(uint[] numbers)
		{
			if (numbers == null)
				throw new ArgumentNullException("numbers");
			m_Numbers = (uint[])numbers.Clone();
		}

		public uint[] ToNumerical()
		{
			return (uint[])m_Numbers.Clone();
		}

		public override string ToString()
		{
			return string.Join(".", m_Numbers);
		}

		public bool Equals(ObjectIdentifier other)
		{
			return !ReferenceEquals(other, null) && m_Numbers.SequenceEqual(other.m_Numbers);
		}

		public override bool Equals(object obj)
		{
			return Equals(obj as ObjectIdentifier);
		}

		public override int GetHashCode()
		{
			return m_Numbers.Aggregate(17, (h, n) => h * 31 + (int)n);
		}

		public static bool operator ==(ObjectIdentifier left, ObjectIdentifier right)
		{
			return ReferenceEquals(left, null) ? ReferenceEquals(right, null) : left.Equals(right);
		}

		public static bool operator !=(ObjectIdentifier left, ObjectIdentifier right)
		{
			return !(left == right);
		}
	}

	/// <summary>Stand-in for SharpSnmpLib's Variable: an OID with the data read for it.</summary>
	public sealed class Variable
	{
		public Variable(ObjectIdentifier id, object data)
		{
			Id = id;
			Data = data;
		}

		public ObjectIdentifier Id { get; private set; }

		public object Data { get; private set; }

		public override string ToString()
		{
			return Id + ": " + Data;
		}
	}
}
