/*
 * Serializes this cached row set to XML and rebuilds it from XML by handing the work to a reader
 * object and a writer object that the public constructor creates. Byte-stream overloads wrap their
 * stream in a character reader or writer and pass it on, and the ResultSet overloads first load
 * rows into this row set and then write. Only the Reader and Writer overloads use the reader and
 * writer fields, and they throw an SQLException when the field they need is null. The update
 * overloads pass this row set to the ResultSet default-method helpers, and Dispose closes the row
 * set.
 */
using System;

namespace oracle.jdbc.rowset
{
	[global::IKVM.Attributes.Implements(new string[] { "javax.sql.rowset.WebRowSet" })]
	[Serializable]
	public class OracleWebRowSet : OracleCachedRowSet, global::javax.sql.rowset.WebRowSet
	{
		// Java serialization version stamp; changing it stops previously serialized instances from
		// deserializing as this class.
		internal const long serialVersionUID = 617253792409477080L;

		// Excluded from serialization and set only in the public constructor, so an instance
		// restored through the serialization constructor has it null and readXml(Reader) throws.
		[NonSerialized]
		private OracleWebRowSetXmlReader xmlReader;

		// Same lifecycle as xmlReader: null after deserialization, which makes writeXml(Writer)
		// throw instead of writing.
		[NonSerialized]
		private OracleWebRowSetXmlWriter xmlWriter;

		[global::IKVM.Attributes.Modifiers(global::IKVM.Attributes.Modifiers.Private | global::IKVM.Attributes.Modifiers.Static | global::IKVM.Attributes.Modifiers.Final)]
		private static string _Copyright_2007_Oracle_All_Rights_Reserved_;

		public const bool TRACE = false;

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			51,
			136,
			239,
			69,
			113,
			103,
			231,
			69
		})]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		public virtual void writeXml(global::java.io.Writer w)
		{
			// The field is read once into a local, and that local is both null-checked and used.
			OracleWebRowSetXmlWriter oracleWebRowSetXmlWriter = this.xmlWriter;
			if (oracleWebRowSetXmlWriter != null)
			{
				((global::javax.sql.rowset.spi.XmlWriter)oracleWebRowSetXmlWriter).writeXML(this, w);
				return;
			}
			// With no writer, an SQLException is built from the current connection via
			// DatabaseError with code 356, and nothing is written to w.
			global::java.sql.SQLException ex = global::oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 356);
			// Records the stack trace at this point, so it shows this method rather than where the
			// exception was created.
			global::java.lang.Throwable.instancehelper_fillInStackTrace(ex);
			throw global::ikvm.runtime.Util.mapException(ex);
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			21,
			136,
			239,
			69,
			113,
			103,
			231,
			69
		})]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		public virtual void readXml(global::java.io.Reader r)
		{
			OracleWebRowSetXmlReader oracleWebRowSetXmlReader = this.xmlReader;
			if (oracleWebRowSetXmlReader != null)
			{
				((global::javax.sql.rowset.spi.XmlReader)oracleWebRowSetXmlReader).readXML(this, r);
				return;
			}
			// Reading counterpart of the writer check: a missing reader raises code 355, and the
			// row set is left unchanged by this method.
			global::java.sql.SQLException ex = global::oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 355);
			global::java.lang.Throwable.instancehelper_fillInStackTrace(ex);
			throw global::ikvm.runtime.Util.mapException(ex);
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			80,
			103,
			169
		})]
		public virtual void writeXml(global::java.sql.ResultSet rs, global::java.io.Writer w)
		{
			// Rows must be loaded before writing so the XML reflects rs; if populate throws,
			// nothing is written.
			base.populate(rs);
			this.writeXml(w);
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			159,
			188,
			200,
			107,
			171,
			169
		})]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		public OracleWebRowSet()
		{
			// Both helpers are created before any other setup, so every instance built through
			// this constructor can read and write XML.
			this.xmlReader = new global::oracle.jdbc.rowset.OracleWebRowSetXmlReaderImpl();
			this.xmlWriter = new global::oracle.jdbc.rowset.OracleWebRowSetXmlWriterImpl();
			// Clears the read-only flag so the row set can be updated after construction.
			this.setReadOnly(false);
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			98,
			174
		})]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		public virtual void readXml(global::java.io.InputStream @is)
		{
			// InputStreamReader without a charset decodes with the platform default, so the XML
			// must use that encoding; the wrapper is not closed here.
			this.readXml((global::java.io.Reader)new global::java.io.InputStreamReader(@is));
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			117,
			174
		})]
		public virtual void writeXml(global::java.io.OutputStream os)
		{
			// Encodes with the platform default charset; this method neither flushes nor closes
			// the wrapper.
			this.writeXml((global::java.io.Writer)new global::java.io.OutputStreamWriter(os));
		}

		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.Throws("java.sql.SQLException")]
		[global::IKVM.Attributes.LineNumberTable(new byte[]
		{
			160,
			71,
			175
		})]
		public virtual void writeXml(global::java.sql.ResultSet rs, global::java.io.OutputStream os)
		{
			// Wraps the stream and then goes through populate-then-write, so rs is loaded before
			// any output.
			this.writeXml(rs, (global::java.io.Writer)new global::java.io.OutputStreamWriter(os));
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override object getObject(int columnIndex, global::java.lang.Class type)
		{
			throw new global::java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleWebRowSet.getObject(ILjava.lang.Class;)Ljava.lang.Object;");
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override object getObject(string columnLabel, global::java.lang.Class type)
		{
			throw new global::java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleWebRowSet.getObject(Ljava.lang.String;Ljava.lang.Class;)Ljava.lang.Object;");
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override void updateObject(int columnIndex, object x, global::java.sql.SQLType targetSqlType, int scaleOrLength)
		{
			// The shared ResultSet default helper receives this row set as its target; the three
			// remaining overloads follow the same pattern.
			global::java.sql.ResultSet.__DefaultMethods.updateObject(this, columnIndex, x, targetSqlType, scaleOrLength);
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override void updateObject(string columnLabel, object x, global::java.sql.SQLType targetSqlType, int scaleOrLength)
		{
			global::java.sql.ResultSet.__DefaultMethods.updateObject(this, columnLabel, x, targetSqlType, scaleOrLength);
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override void updateObject(int columnIndex, object x, global::java.sql.SQLType targetSqlType)
		{
			global::java.sql.ResultSet.__DefaultMethods.updateObject(this, columnIndex, x, targetSqlType);
		}

		[global::IKVM.Attributes.HideFromJava(global::IKVM.Attributes.HideFromJavaFlags.StackWalk | global::IKVM.Attributes.HideFromJavaFlags.StackTrace | global::IKVM.Attributes.HideFromJavaFlags.Reflection)]
		public override void updateObject(string columnLabel, object x, global::java.sql.SQLType targetSqlType)
		{
			global::java.sql.ResultSet.__DefaultMethods.updateObject(this, columnLabel, x, targetSqlType);
		}

		void global::System.IDisposable.Dispose()
		{
			// Lets a using block close the row set when it exits.
			close();
		}

		// Restores only the state the base class keeps; xmlReader and xmlWriter stay null, so the
		// XML read and write methods throw on such an instance.
		[global::IKVM.Attributes.HideFromJava]
		protected OracleWebRowSet(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
		}
	}
}
