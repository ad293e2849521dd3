using System;
using System.IO;
using System.Text;
using System.Xml;
using System.Xml.Serialization;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// XML (XmlSerializer) form of objects, for settings files and messages.
	/// </summary>
	public sealed class Serializer
	{
		private Serializer()
		{
		}

		/// <summary>
		/// The object as XML text, written for its run-time type, so a derived class keeps its
		/// own members.
		/// </summary>
		public static string SerializeToXMLString( object value )
		{
			if (value == null)
				throw new ArgumentNullException("value");

			XmlSerializer serializer = new XmlSerializer(value.GetType());
			using (StringWriter writer = new Utf8StringWriter())
			{
				serializer.Serialize(writer, value);
				return writer.ToString();
			}
		}

		/// <summary>
		/// An object read back from the XML that SerializeToXMLString wrote.
		/// </summary>
		public static T DeserializeFromXMLString<T>( string xml )
		{
			XmlSerializer serializer = new XmlSerializer(typeof(T));
			using (StringReader reader = new StringReader(xml))
			{
				return (T)serializer.Deserialize(reader);
			}
		}

		/// <summary>
		/// Lets the XML declaration say utf-8, the encoding the text is saved in.
		/// </summary>
		private sealed class Utf8StringWriter : StringWriter
		{
			public override Encoding Encoding
			{
				get { return Encoding.UTF8; }
			}
		}
	}
}
