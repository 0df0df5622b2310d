// VALREVEX.Extensions: the vector (TSV) helpers the data layer parses the service's strings with,
// the inventory linker, licence signature check, registry and certificate helpers; written from
// their callers in 002, 012 and 017.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Xml;
using Microsoft.Win32;
using VALREVEX.Service.Data;

namespace VALREVEX.Extensions
{
	public static class Extensions
	{
		private static readonly char[] m_RecordSeperator = { '\n' };
		private static readonly char[] m_FieldSeperator = { '\t' };

		/// <summary>
		/// Splits a vector string into its rows (separated by '\n', a '\r' before it is dropped). Null
		/// gives null, an empty string no rows, and a trailing newline adds no empty row.
		/// </summary>
		public static string[] SplitVector(this string s)
		{
			if (s == null)
				return null;
			if (s.Length == 0)
				return new string[0];
			var rows = s.Split(m_RecordSeperator).Select(r => r.TrimEnd('\r')).ToList();
			if (rows.Count > 0 && rows[rows.Count - 1].Length == 0)
				rows.RemoveAt(rows.Count - 1);
			return rows.ToArray();
		}

		/// <summary>
		/// Splits a vector string into rows and each row into its tab-separated columns. Null gives
		/// null; blank rows are skipped.
		/// </summary>
		public static string[][] SplitVector2(this string s)
		{
			if (s == null)
				return null;
			return s.SplitVector().Where(r => r.Trim().Length != 0).Select(r => r.Split(m_FieldSeperator)).ToArray();
		}

		public static string JoinVector<T>(this IEnumerable<T> items)
		{
			return string.Join("\n", items.Select(i => Convert.ToString(i)));
		}

		public static string JoinVector2<T>(this IEnumerable<IEnumerable<T>> rows)
		{
			return string.Join("\n", rows.Select(r => string.Join("\t", r.Select(i => Convert.ToString(i)))));
		}

		/// <summary>
		/// Keys the entities by physical ID and links each to the parents its ParentIDs name (parents
		/// missing from the set are skipped). Children are keyed by physical ID. A repeated physical ID
		/// throws.
		/// </summary>
		public static Dictionary<int, IPhysicalEntity> LinkParentChild(this IEnumerable<IPhysicalEntity> entities)
		{
			var result = new Dictionary<int, IPhysicalEntity>();
			foreach (var e in entities)
				result.Add(e.PhysicalID, e);
			foreach (var e in result.Values)
			{
				foreach (var parentID in e.ParentIDs ?? new int[0])
				{
					IPhysicalEntity parent;
					if (parentID == e.PhysicalID || !result.TryGetValue(parentID, out parent))
						continue;
					parent.Children[e.PhysicalID] = e;
					e.Parents.Add(parent);
				}
			}
			return result;
		}

		/// <summary>True when the document carries an XML signature that verifies with the key.</summary>
		public static bool VerifySignature(this XmlDocument doc, AsymmetricAlgorithm key)
		{
			if (doc == null)
				throw new ArgumentNullException("doc");
			if (key == null)
				throw new ArgumentNullException("key");
			var nodes = doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl);
			if (nodes.Count != 1)
				return false;
			var signed = new SignedXml(doc);
			signed.LoadXml((XmlElement)nodes[0]);
			return signed.CheckSignature(key);
		}

		/// <summary>As above, with the public key given as an RSA key XML string.</summary>
		public static bool VerifySignature(this XmlDocument doc, string keyXml)
		{
			using (var rsa = new RSACryptoServiceProvider())
			{
				rsa.FromXmlString(keyXml);
				return doc.VerifySignature(rsa);
			}
		}

		private static string RegistryPath(string key)
		{
			return key.StartsWith("HKEY_", StringComparison.OrdinalIgnoreCase) ? key : @"HKEY_CURRENT_USER\" + key;
		}

		public static void SaveToRegistry(string key, string name, object value)
		{
			Registry.SetValue(RegistryPath(key), name, value is DateTime ? ((DateTime)value).ToString("o") : value is bool ? (object)((bool)value ? 1 : 0) : value);
		}

		/// <summary>Reads a value saved by SaveToRegistry; a missing key or value gives the default.</summary>
		public static object ReadFromRegistry(string key, string name, object defaultValue)
		{
			var value = Registry.GetValue(RegistryPath(key), name, defaultValue);
			if (value == null)
				return defaultValue;
			if (defaultValue is bool && !(value is bool))
				return Convert.ToInt32(value) != 0;
			if (defaultValue is DateTime && value is string)
			{
				DateTime dt;
				return DateTime.TryParse((string)value, null, System.Globalization.DateTimeStyles.RoundtripKind, out dt) ? dt : defaultValue;
			}
			return value;
		}

		/// <summary>
		/// Expiry (NotAfter) of a certificate file (PEM or DER); a relative name is looked up beside the
		/// program. A missing file gives DateTime.MaxValue.
		/// </summary>
		public static DateTime CertificateExpiryDate(string file)
		{
			var path = Path.IsPathRooted(file) ? file : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file);
			if (!File.Exists(path))
				return DateTime.MaxValue;
			var bytes = File.ReadAllBytes(path);
			var text = System.Text.Encoding.ASCII.GetString(bytes);
			const string begin = "-----BEGIN CERTIFICATE-----";
			int b = text.IndexOf(begin, StringComparison.Ordinal);
			if (b >= 0)
			{
				int e = text.IndexOf("-----END CERTIFICATE-----", b, StringComparison.Ordinal);
				bytes = Convert.FromBase64String(text.Substring(b + begin.Length, e - b - begin.Length));
			}
			return new X509Certificate2(bytes).NotAfter;
		}
	}
}
