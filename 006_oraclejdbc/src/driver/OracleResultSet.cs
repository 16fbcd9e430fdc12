/*
 * Defines an abstract JDBC result set: every read, write, cursor-movement and row-editing
 * operation keyed by column index, along with the other ResultSet members, is left abstract for
 * subclasses. The class itself supplies the column-name overloads. Each one passes the name to the
 * abstract findColumn and then calls the index overload of the same name with the other arguments
 * unchanged. So a subclass that implements findColumn and the index methods gets name-based access
 * without extra code, and any exception from findColumn stops the call before the read or write
 * starts. The only other concrete logic is isWrapperFor and unwrap, which check an interface
 * against this object or raise a driver SQLException. Dispose simply calls close(). IKVM
 * attributes throughout record Java-side facts, such as which checked exceptions a method declares
 * and which members Java callers can see.
 */
using System.Runtime.CompilerServices;
using IKVM.Attributes;
using IKVM.Runtime;
using java.math;
using java.sql;

namespace oracle.jdbc.driver
{
	/// <summary>
	/// The Implements attribute records, for IKVM, the Java interface name that this class
	/// implements; the class also lists that interface in its base list. A concrete subclass must
	/// override every abstract member below before it can be instantiated.
	/// </summary>
	[Implements(new string[] { "oracle.jdbc.internal.OracleResultSet" })]
	public abstract class OracleResultSet : java.lang.Object, oracle.jdbc.@internal.OracleResultSet
	{
		// The constructor is internal, so only classes in the same assembly can derive from this
		// base, because a derived constructor must be able to call it. It initialises nothing,
		// since the class declares no instance fields. NoInlining keeps the JIT from inlining it.
		[MethodImpl(MethodImplOptions.NoInlining)]
		internal OracleResultSet()
		{
		}

		[Modifiers(Modifiers.Private | Modifiers.Static | Modifiers.Final)]
		private static string _Copyright_2007_Oracle_All_Rights_Reserved_;

		// This is a public constant fixed at false. Being a C# const, its value is copied into
		// every referencing assembly at compile time, so changing it affects those assemblies only
		// after they are rebuilt.
		public const bool TRACE = false;

		// This is an internal constant fixed at false. It is visible only inside this assembly
		// and, like any const, it is bound at compile time rather than read at run time.
		internal const bool DEBUG = false;

		// The base version returns 0 without reading any state. It is virtual, so a subclass may
		// report a different value. The ThrowsAttribute declares SQLException for Java callers
		// even though this body cannot throw.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		internal virtual int getFirstUserColumnIndex()
		{
			return 0;
		}

		// This is the abstract name resolver that every concrete name-keyed overload below calls
		// first. Whatever index it returns is handed on unchanged, so it must yield an index that
		// the index methods accept. For example, getInt("SAL") calls findColumn("SAL"), and if
		// that returns 3, it then calls getInt(3). If it throws, no read or update takes place.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int findColumn(string columnName);

		// This reads the column as a java.sql.Array. getArray(string) forwards here after name
		// lookup, so an override also defines the name-based behaviour.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Array getArray(int columnIndex);

		// This reads the column as a BigDecimal. The single-argument name overload reaches this
		// method through findColumn.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract BigDecimal getBigDecimal(int columnIndex);

		// This is the variant that takes a scale. getBigDecimal(string, int) passes its scale
		// argument through untouched, so any range rule for scale is enforced only by the
		// override.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract BigDecimal getBigDecimal(int columnIndex, int scale);

		// This reads the column as a JDBC Blob. It is distinct from getBLOB, which returns the
		// driver's own BLOB type, and each has its own name-keyed forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Blob getBlob(int columnIndex);

		// This reads the column as a boolean. The name overload returns exactly what this returns,
		// with no conversion.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool getBoolean(int columnIndex);

		// This reads the column as a byte. getByte(string) casts the result back to byte, which
		// leaves all values from 0 to 255 unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract byte getByte(int columnIndex);

		// This returns the column bytes as an array. The name overload forwards the reference it
		// receives without copying it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract byte[] getBytes(int columnIndex);

		// This reads the column as a JDBC Clob. It is separate from getCLOB, which returns the
		// driver CLOB type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Clob getClob(int columnIndex);

		// This reads the column as a java.sql.Date with no calendar. The name overload with the
		// same signature delegates here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Date getDate(int columnIndex);

		// This is the calendar-aware date read. The name overload hands over the same Calendar
		// object, so a null calendar reaches the override as null.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Date getDate(int columnIndex, java.util.Calendar cal);

		// This reads the column as a double. getDouble(string) forwards the value with no rounding
		// or conversion.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract double getDouble(int columnIndex);

		// This reads the column as a float. The name-based form passes the result through as is.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract float getFloat(int columnIndex);

		// This reads the column as an int. Of all the name-keyed getters, only getByte and
		// getShort apply a cast on the way back; this one does not.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getInt(int columnIndex);

		// This reads the column as a long. It is reached by name through findColumn and then this
		// index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract long getLong(int columnIndex);

		// This reads the column as an NClob. getNClob(string) delegates here after resolving the
		// name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract NClob getNClob(int columnIndex);

		// This reads the column as a national-character string. The name overload reaches it via
		// findColumn.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract string getNString(int columnIndex);

		// This is the untyped object read. The single-argument getObject(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract object getObject(int columnIndex);

		// This is the object read with a type map. The map reference given to getObject(string,
		// Map) arrives here unchanged, so null handling is up to the override.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract object getObject(int columnIndex, java.util.Map map);

		// This reads the column as a JDBC Ref. It differs from getREF, which returns the driver
		// REF type; each has its own forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Ref getRef(int columnIndex);

		// This reads the column as a JDBC RowId. It is separate from getROWID, which returns the
		// driver ROWID type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract RowId getRowId(int columnIndex);

		// This reads the column as a short. The name overload casts the result to short again,
		// which keeps any short value as it is, for example -5 stays -5.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract short getShort(int columnIndex);

		// This reads the column as SQLXML. getSQLXML(string) forwards here after lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract SQLXML getSQLXML(int columnIndex);

		// This reads the column as a string. getString(string) resolves the name first and then
		// calls this method with the resulting index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract string getString(int columnIndex);

		// This reads the column as a java.sql.Time without a calendar. The name overload delegates
		// here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Time getTime(int columnIndex);

		// This is the calendar-aware time read. The Calendar given by name-keyed callers is passed
		// on as the same reference.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Time getTime(int columnIndex, java.util.Calendar cal);

		// This reads the column as a Timestamp without a calendar. getTimestamp(string) forwards
		// here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Timestamp getTimestamp(int columnIndex);

		// This is the calendar-aware timestamp read. It is reached from getTimestamp(string,
		// Calendar) with that calendar unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract Timestamp getTimestamp(int columnIndex, java.util.Calendar cal);

		// This reads the column as a java.net.URL. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.net.URL getURL(int columnIndex);

		// This returns the driver ARRAY type, which is separate from the JDBC getArray.
		// getARRAY(string) is bound to this method, not to getArray.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.ARRAY getARRAY(int columnIndex);

		// This is the all-capitals BFILE read. It is a separate abstract member from getBfile, and
		// each name forwarder calls its own spelling, so overriding one leaves the other
		// unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.BFILE getBFILE(int columnIndex);

		// This is the mixed-case BFILE read. getBfile(string) forwards here and never to getBFILE.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.BFILE getBfile(int columnIndex);

		// This returns the driver BLOB type. getBLOB(string) is its name-keyed counterpart.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.BLOB getBLOB(int columnIndex);

		// This reads the column as the driver CHAR type, reached by name through getCHAR(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.CHAR getCHAR(int columnIndex);

		// This returns the driver CLOB type. It is distinct from getClob, which returns the JDBC
		// interface.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.CLOB getCLOB(int columnIndex);

		// This returns a nested result set for the column. The name overload hands back whatever
		// result set this returns.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract ResultSet getCursor(int columnIndex);

		// This builds a value through the supplied CustomDatumFactory. getCustomDatum(string,
		// factory) forwards the same factory object.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.CustomDatum getCustomDatum(int columnIndex, oracle.sql.CustomDatumFactory factory);

		// This returns the driver DATE type, as opposed to java.sql.Date from getDate.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.DATE getDATE(int columnIndex);

		// This is the driver day-to-second interval read. getINTERVALDS(string) calls it after
		// lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.INTERVALDS getINTERVALDS(int columnIndex);

		// This is the driver year-to-month interval read. getINTERVALYM(string) calls it after
		// lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.INTERVALYM getINTERVALYM(int columnIndex);

		// This returns the driver NUMBER type. getNUMBER(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.NUMBER getNUMBER(int columnIndex);

		// This returns the driver OPAQUE type, reached by name through getOPAQUE(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.OPAQUE getOPAQUE(int columnIndex);

		// This returns the column as a driver Datum. getOracleObject(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.Datum getOracleObject(int columnIndex);

		// This builds a value through the supplied ORADataFactory. The name overload passes that
		// factory through unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.ORAData getORAData(int columnIndex, oracle.sql.ORADataFactory factory);

		// This getObject overload takes an OracleDataFactory. Its name-keyed twin forwards the
		// factory to this method.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract object getObject(int columnIndex, OracleDataFactory factory);

		// This returns the driver RAW type, via getRAW(string) when accessed by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.RAW getRAW(int columnIndex);

		// This returns the driver REF type. getREF(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.REF getREF(int columnIndex);

		// This returns the driver ROWID type, as opposed to the JDBC RowId from getRowId.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.ROWID getROWID(int columnIndex);

		// This returns the driver STRUCT type. getSTRUCT(string) calls it after lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.STRUCT getSTRUCT(int columnIndex);

		// This is the driver timestamp-with-local-time-zone read, which has its own name-keyed
		// forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.TIMESTAMPLTZ getTIMESTAMPLTZ(int columnIndex);

		// This is the driver timestamp-with-time-zone read. getTIMESTAMPTZ(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.TIMESTAMPTZ getTIMESTAMPTZ(int columnIndex);

		// This returns the driver TIMESTAMP type, as opposed to the JDBC Timestamp from
		// getTimestamp.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.sql.TIMESTAMP getTIMESTAMP(int columnIndex);

		// This returns an ASCII byte stream for the column. The name overload returns the same
		// stream object it gets from this method.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.io.InputStream getAsciiStream(int columnIndex);

		// This returns a raw binary stream. getBinaryStream(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.io.InputStream getBinaryStream(int columnIndex);

		// This returns a character Reader. getCharacterStream(string) resolves the name and calls
		// this method.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.io.Reader getCharacterStream(int columnIndex);

		// This returns a national-character Reader, reached by name via
		// getNCharacterStream(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.io.Reader getNCharacterStream(int columnIndex);

		// This returns a Unicode byte stream. The name overload delegates here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.io.InputStream getUnicodeStream(int columnIndex);

		// This writes a java.sql.Array value. updateArray(string, Array) forwards after lookup, so
		// the override governs both forms.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateArray(int columnIndex, Array value);

		// This writes a BigDecimal. The name overload passes the same reference, including null.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBigDecimal(int columnIndex, BigDecimal value);

		// This writes a JDBC Blob object. It is distinct from the updateBlob overloads that take
		// an InputStream.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBlob(int columnIndex, Blob value);

		// This writes a boolean. updateBoolean(string) turns its argument into 1 or 0 and back
		// before calling here, so this method receives the caller's original value.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBoolean(int columnIndex, bool value);

		// This writes a byte. The name overload widens the byte to int and narrows it back, so a
		// value such as 200 arrives here as 200.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateByte(int columnIndex, byte value);

		// This writes a byte array. updateBytes(string) forwards the array reference without
		// copying it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBytes(int columnIndex, byte[] value);

		// This writes a JDBC Clob object. It is separate from the Reader-based updateClob
		// overloads.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateClob(int columnIndex, Clob value);

		// This writes a java.sql.Date without a calendar. updateDate(string, Date) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateDate(int columnIndex, Date value);

		// This is the calendar-aware date write. The Calendar given to the name overload reaches
		// it unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateDate(int columnIndex, Date value, java.util.Calendar cal);

		// This writes a double. The name overload passes it with no conversion.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateDouble(int columnIndex, double value);

		// This writes a float. It is reached by name via updateFloat(string, float).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateFloat(int columnIndex, float value);

		// This writes an int. Unlike the byte and short forwarders, updateInt(string) does no
		// intermediate widening.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateInt(int columnIndex, int value);

		// This writes a long. updateLong(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateLong(int columnIndex, long value);

		// This writes an NClob object. The Reader-based updateNClob overloads are separate
		// abstract members.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNClob(int columnIndex, NClob value);

		// This writes a national-character string. The name overload forwards the string as is.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNString(int columnIndex, string value);

		// This writes an untyped object. updateObject(string, object) resolves the column and
		// calls here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateObject(int columnIndex, object value);

		// This is the object write with a scale or length. The name overload forwards
		// scaleOrLength without validating it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateObject(int columnIndex, object value, int scaleOrLength);

		// This writes a JDBC Ref. It is separate from updateREF and updateRefType, which take the
		// driver REF type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateRef(int columnIndex, Ref value);

		// This writes a JDBC RowId. It is distinct from updateROWID.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateRowId(int columnIndex, RowId value);

		// This writes a short. updateShort(string) widens the value to int and narrows it back, so
		// every short value arrives unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateShort(int columnIndex, short value);

		// This writes a SQLXML value. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateSQLXML(int columnIndex, SQLXML value);

		// This writes a string. updateString(string, string) calls it with the resolved index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateString(int columnIndex, string value);

		// This writes a java.sql.Time without a calendar. The name-keyed form delegates here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTime(int columnIndex, Time value);

		// This is the calendar-aware time write. The calendar reference passes straight through
		// from the name overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTime(int columnIndex, Time value, java.util.Calendar cal);

		// This writes a JDBC Timestamp without a calendar. updateTimestamp(string, Timestamp)
		// forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTimestamp(int columnIndex, Timestamp value);

		// This is the calendar-aware timestamp write, reached from the matching name overload with
		// the same calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTimestamp(int columnIndex, Timestamp value, java.util.Calendar cal);

		// This writes a java.net.URL. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateURL(int columnIndex, java.net.URL value);

		// This writes the driver ARRAY type. updateARRAY(string) is bound to this method, not to
		// updateArray.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateARRAY(int columnIndex, oracle.sql.ARRAY value);

		// This is the all-capitals BFILE write. It is kept separate from updateBfile, and the two
		// name forwarders each target their own spelling.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBFILE(int columnIndex, oracle.sql.BFILE value);

		// This is the mixed-case BFILE write. updateBfile(string) forwards here and never to
		// updateBFILE.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBfile(int columnIndex, oracle.sql.BFILE value);

		// This is the BINARY_FLOAT write that takes a primitive float. It is overloaded by
		// argument type with the driver BINARY_FLOAT form.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryFloat(int columnIndex, float value);

		// This is the BINARY_FLOAT write that takes the driver object. The name overload with the
		// same argument type forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryFloat(int columnIndex, oracle.sql.BINARY_FLOAT value);

		// This is the BINARY_DOUBLE write that takes a primitive double. It is separate from
		// updateDouble, and each has its own forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryDouble(int columnIndex, double value);

		// This is the BINARY_DOUBLE write that takes the driver object, reached by name with the
		// object unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryDouble(int columnIndex, oracle.sql.BINARY_DOUBLE value);

		// This writes the driver BLOB type. updateBLOB(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBLOB(int columnIndex, oracle.sql.BLOB value);

		// This writes the driver CHAR type, via updateCHAR(string) when accessed by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCHAR(int columnIndex, oracle.sql.CHAR value);

		// This writes the driver CLOB type. It is distinct from updateClob.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCLOB(int columnIndex, oracle.sql.CLOB value);

		// This writes a nested result set value. The name overload forwards the result set
		// reference.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCursor(int columnIndex, ResultSet value);

		// This writes a CustomDatum value. updateCustomDatum(string) calls here after lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCustomDatum(int columnIndex, oracle.sql.CustomDatum value);

		// This writes the driver DATE type. It is separate from updateDate, which takes
		// java.sql.Date.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateDATE(int columnIndex, oracle.sql.DATE value);

		// This writes a string as fixed CHAR data. It is separate from updateString, and each has
		// its own name-keyed forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateFixedCHAR(int columnIndex, string value);

		// This writes a day-to-second interval, reached by name through updateINTERVALDS(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateINTERVALDS(int columnIndex, oracle.sql.INTERVALDS value);

		// This writes a year-to-month interval. updateINTERVALYM(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateINTERVALYM(int columnIndex, oracle.sql.INTERVALYM value);

		// This writes the driver NUMBER type. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNUMBER(int columnIndex, oracle.sql.NUMBER value);

		// This writes the driver OPAQUE type, via updateOPAQUE(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateOPAQUE(int columnIndex, oracle.sql.OPAQUE value);

		// This writes a driver Datum. updateOracleObject(string) calls here with the same object.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateOracleObject(int columnIndex, oracle.sql.Datum value);

		// This writes an ORAData value. The name overload forwards the value unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateORAData(int columnIndex, oracle.sql.ORAData value);

		// This writes the driver RAW type. updateRAW(string) forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateRAW(int columnIndex, oracle.sql.RAW value);

		// This writes the driver REF type. It has the same argument type as updateRefType, but the
		// two are separate abstract members with separate forwarders.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateREF(int columnIndex, oracle.sql.REF value);

		// This second REF writer is reached only from updateRefType(string), never from updateREF.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateRefType(int columnIndex, oracle.sql.REF value);

		// This writes the driver ROWID type, via updateROWID(string) when accessed by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateROWID(int columnIndex, oracle.sql.ROWID value);

		// This writes the driver STRUCT type. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateSTRUCT(int columnIndex, oracle.sql.STRUCT value);

		// This writes the driver timestamp-with-local-time-zone type, via its own name forwarder.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTIMESTAMPLTZ(int columnIndex, oracle.sql.TIMESTAMPLTZ value);

		// This writes the driver timestamp-with-time-zone type. updateTIMESTAMPTZ(string) forwards
		// here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTIMESTAMPTZ(int columnIndex, oracle.sql.TIMESTAMPTZ value);

		// This writes the driver TIMESTAMP type. It is separate from updateTimestamp, which takes
		// the JDBC type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateTIMESTAMP(int columnIndex, oracle.sql.TIMESTAMP value);

		// This writes BLOB content from a stream with no length. The stream is passed straight
		// through by the name overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBlob(int columnIndex, java.io.InputStream value);

		// This is the BLOB stream write with a long length. The name-keyed form forwards the
		// length unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBlob(int columnIndex, java.io.InputStream value, long length);

		// This writes CLOB content from a Reader with no length, reached by name via the matching
		// updateClob overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateClob(int columnIndex, java.io.Reader value);

		// This is the CLOB Reader write with a long length. The length is not checked before
		// forwarding.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateClob(int columnIndex, java.io.Reader value, long length);

		// This writes NClob content from a Reader with no length. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNClob(int columnIndex, java.io.Reader value);

		// This is the NClob Reader write with a long length, forwarded unchanged by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNClob(int columnIndex, java.io.Reader value, long length);

		// This writes an ASCII stream with no length. updateAsciiStream(string, stream) calls
		// here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateAsciiStream(int columnIndex, java.io.InputStream value);

		// This is the ASCII stream write with an int length. The int and long overloads are
		// separate abstract members, and each name overload keeps its own length type, so an int
		// length is never widened to reach the long version.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateAsciiStream(int columnIndex, java.io.InputStream value, int length);

		// This is the ASCII stream write with a long length, reached only from the long-length
		// name overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateAsciiStream(int columnIndex, java.io.InputStream value, long length);

		// This writes a binary stream with no length. The name overload forwards the stream
		// reference.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryStream(int columnIndex, java.io.InputStream value);

		// This is the binary stream write with an int length. The int-length name overload calls
		// here, not the long version.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryStream(int columnIndex, java.io.InputStream value, int length);

		// This is the binary stream write with a long length. The matching name overload forwards
		// here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateBinaryStream(int columnIndex, java.io.InputStream value, long length);

		// This writes a character stream with no length. updateCharacterStream(string, Reader)
		// forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCharacterStream(int columnIndex, java.io.Reader value);

		// This is the character stream write with an int length. It is selected only by the
		// int-length name overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCharacterStream(int columnIndex, java.io.Reader value, int length);

		// This is the character stream write with a long length, reached from the long-length name
		// form.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateCharacterStream(int columnIndex, java.io.Reader value, long length);

		// This writes a national character stream with no length. The name overload forwards here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNCharacterStream(int columnIndex, java.io.Reader value);

		// This is the national character stream write with a long length. There is no int-length
		// variant among these members.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNCharacterStream(int columnIndex, java.io.Reader value, long length);

		// This writes a Unicode stream. Only an int-length form exists, and its name overload
		// forwards that length unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateUnicodeStream(int columnIndex, java.io.InputStream value, int length);

		// This is the first of the concrete name-keyed readers. Like the others, it calls
		// findColumn and then the index method. It adds no caching, so repeated calls with the
		// same name resolve it again each time.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Array getArray(string columnName)
		{
			return getArray(findColumn(columnName));
		}

		// The name is resolved by findColumn, and the BigDecimal comes straight from
		// getBigDecimal(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual BigDecimal getBigDecimal(string columnName)
		{
			return getBigDecimal(findColumn(columnName));
		}

		// The scale argument is forwarded as given, so a negative or oversized scale is handled,
		// or rejected, by the index overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual BigDecimal getBigDecimal(string columnName, int scale)
		{
			return getBigDecimal(findColumn(columnName), scale);
		}

		// This returns the JDBC Blob read by index for the resolved column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Blob getBlob(string columnName)
		{
			return getBlob(findColumn(columnName));
		}

		// No null-to-false mapping happens here; the boolean is whatever getBoolean(int) returns.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual bool getBoolean(string columnName)
		{
			return getBoolean(findColumn(columnName));
		}

		// The cast to byte applies to a value that is already a byte, so the result equals the
		// index read for every input.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual byte getByte(string columnName)
		{
			return (byte)getByte(findColumn(columnName));
		}

		// The array reference from getBytes(int) is returned to the caller without being copied.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual byte[] getBytes(string columnName)
		{
			return getBytes(findColumn(columnName));
		}

		// This delegates to getClob(int) after findColumn turns the name into an index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Clob getClob(string columnName)
		{
			return getClob(findColumn(columnName));
		}

		// This reads the date by index with no calendar, once the name has been resolved.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Date getDate(string columnName)
		{
			return getDate(findColumn(columnName));
		}

		// The Calendar is passed through as the same object, so any changes the index overload
		// makes to it are visible to the caller.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Date getDate(string columnName, java.util.Calendar cal)
		{
			return getDate(findColumn(columnName), cal);
		}

		// This returns getDouble(int) for the resolved index, without conversion.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double getDouble(string columnName)
		{
			return getDouble(findColumn(columnName));
		}

		// This returns getFloat(int) for the resolved index, without conversion.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual float getFloat(string columnName)
		{
			return getFloat(findColumn(columnName));
		}

		// This reads by name and returns getInt(int) exactly. For example, if findColumn("QTY")
		// returns 2, the result is getInt(2).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int getInt(string columnName)
		{
			return getInt(findColumn(columnName));
		}

		// This returns getLong(int) for the resolved column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual long getLong(string columnName)
		{
			return getLong(findColumn(columnName));
		}

		// This resolves the name and then delegates the NClob read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual NClob getNClob(string columnName)
		{
			return getNClob(findColumn(columnName));
		}

		// This resolves the name and then delegates the national string read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string getNString(string columnName)
		{
			return getNString(findColumn(columnName));
		}

		// This is the untyped object read by name, which ends in getObject(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual object getObject(string columnName)
		{
			return getObject(findColumn(columnName));
		}

		// The type map is handed to getObject(int, Map) unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual object getObject(string columnName, java.util.Map map)
		{
			return getObject(findColumn(columnName), map);
		}

		// This returns the JDBC Ref read by index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Ref getRef(string columnName)
		{
			return getRef(findColumn(columnName));
		}

		// This returns the JDBC RowId read by index.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual RowId getRowId(string columnName)
		{
			return getRowId(findColumn(columnName));
		}

		// The cast to short is applied to a short, so the value equals what getShort(int)
		// returned.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual short getShort(string columnName)
		{
			return (short)getShort(findColumn(columnName));
		}

		// This delegates to getSQLXML(int) after resolving the name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual SQLXML getSQLXML(string columnName)
		{
			return getSQLXML(findColumn(columnName));
		}

		// This delegates to getString(int) after resolving the name; an exception from findColumn
		// propagates unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string getString(string columnName)
		{
			return getString(findColumn(columnName));
		}

		// This is the time read by name without a calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Time getTime(string columnName)
		{
			return getTime(findColumn(columnName));
		}

		// This is the time read by name with the caller's calendar passed through.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Time getTime(string columnName, java.util.Calendar cal)
		{
			return getTime(findColumn(columnName), cal);
		}

		// This is the timestamp read by name without a calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Timestamp getTimestamp(string columnName)
		{
			return getTimestamp(findColumn(columnName));
		}

		// This is the timestamp read by name with the calendar forwarded unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Timestamp getTimestamp(string columnName, java.util.Calendar cal)
		{
			return getTimestamp(findColumn(columnName), cal);
		}

		// This returns the URL read by index for the resolved name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.net.URL getURL(string columnName)
		{
			return getURL(findColumn(columnName));
		}

		// This forwards to the driver ARRAY read, getARRAY(int), not to getArray(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.ARRAY getARRAY(string columnName)
		{
			return getARRAY(findColumn(columnName));
		}

		// This forwards only to getBFILE(int); the mixed-case getBfile is a separate path.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.BFILE getBFILE(string columnName)
		{
			return getBFILE(findColumn(columnName));
		}

		// This forwards only to getBfile(int), keeping the two BFILE spellings independent.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.BFILE getBfile(string columnName)
		{
			return getBfile(findColumn(columnName));
		}

		// This calls getBLOB(int) for the resolved column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.BLOB getBLOB(string columnName)
		{
			return getBLOB(findColumn(columnName));
		}

		// This calls getCHAR(int) for the resolved column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.CHAR getCHAR(string columnName)
		{
			return getCHAR(findColumn(columnName));
		}

		// This calls getCLOB(int) for the resolved column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.CLOB getCLOB(string columnName)
		{
			return getCLOB(findColumn(columnName));
		}

		// This returns the nested cursor result set produced by getCursor(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual ResultSet getCursor(string columnName)
		{
			return getCursor(findColumn(columnName));
		}

		// The factory is passed along with the resolved index, and this method does not inspect
		// it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.CustomDatum getCustomDatum(string columnName, oracle.sql.CustomDatumFactory factory)
		{
			return getCustomDatum(findColumn(columnName), factory);
		}

		// This delegates to the driver DATE read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.DATE getDATE(string columnName)
		{
			return getDATE(findColumn(columnName));
		}

		// This delegates to the day-to-second interval read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.INTERVALDS getINTERVALDS(string columnName)
		{
			return getINTERVALDS(findColumn(columnName));
		}

		// This delegates to the year-to-month interval read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.INTERVALYM getINTERVALYM(string columnName)
		{
			return getINTERVALYM(findColumn(columnName));
		}

		// This delegates to the driver NUMBER read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.NUMBER getNUMBER(string columnName)
		{
			return getNUMBER(findColumn(columnName));
		}

		// This delegates to the driver OPAQUE read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.OPAQUE getOPAQUE(string columnName)
		{
			return getOPAQUE(findColumn(columnName));
		}

		// This returns the Datum produced by getOracleObject(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.Datum getOracleObject(string columnName)
		{
			return getOracleObject(findColumn(columnName));
		}

		// The ORAData factory reaches getORAData(int, factory) as the same reference.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.ORAData getORAData(string columnName, oracle.sql.ORADataFactory factory)
		{
			return getORAData(findColumn(columnName), factory);
		}

		// Overload resolution picks getObject(int, OracleDataFactory) here, because the factory
		// argument has that static type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual object getObject(string columnName, OracleDataFactory factory)
		{
			return getObject(findColumn(columnName), factory);
		}

		// This delegates to the driver RAW read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.RAW getRAW(string columnName)
		{
			return getRAW(findColumn(columnName));
		}

		// This forwards to getREF(int), not to the JDBC getRef(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.REF getREF(string columnName)
		{
			return getREF(findColumn(columnName));
		}

		// This forwards to getROWID(int), not to getRowId(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.ROWID getROWID(string columnName)
		{
			return getROWID(findColumn(columnName));
		}

		// This delegates to the driver STRUCT read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.STRUCT getSTRUCT(string columnName)
		{
			return getSTRUCT(findColumn(columnName));
		}

		// This delegates to the local-time-zone timestamp read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.TIMESTAMPLTZ getTIMESTAMPLTZ(string columnName)
		{
			return getTIMESTAMPLTZ(findColumn(columnName));
		}

		// This delegates to the time-zone timestamp read.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.TIMESTAMPTZ getTIMESTAMPTZ(string columnName)
		{
			return getTIMESTAMPTZ(findColumn(columnName));
		}

		// This delegates to the driver TIMESTAMP read, which is separate from getTimestamp.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.sql.TIMESTAMP getTIMESTAMP(string columnName)
		{
			return getTIMESTAMP(findColumn(columnName));
		}

		// The stream returned is the one created by getAsciiStream(int); this method does not wrap
		// it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.io.InputStream getAsciiStream(string columnName)
		{
			return getAsciiStream(findColumn(columnName));
		}

		// This returns the binary stream from the index overload as is.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.io.InputStream getBinaryStream(string columnName)
		{
			return getBinaryStream(findColumn(columnName));
		}

		// This returns the Reader from getCharacterStream(int) as is.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.io.Reader getCharacterStream(string columnName)
		{
			return getCharacterStream(findColumn(columnName));
		}

		// This returns the national Reader from the index overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.io.Reader getNCharacterStream(string columnName)
		{
			return getNCharacterStream(findColumn(columnName));
		}

		// This returns the Unicode stream from the index overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.io.InputStream getUnicodeStream(string columnName)
		{
			return getUnicodeStream(findColumn(columnName));
		}

		// This is the first concrete name-keyed updater. Each updater resolves the column with
		// findColumn and then calls the index update, so a failed lookup writes nothing.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateArray(string columnName, Array value)
		{
			updateArray(findColumn(columnName), value);
		}

		// The BigDecimal, including null, is forwarded unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBigDecimal(string columnName, BigDecimal value)
		{
			updateBigDecimal(findColumn(columnName), value);
		}

		// This is the Blob-object update by name, kept apart from the stream-based updateBlob
		// forms by argument type.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBlob(string columnName, Blob value)
		{
			updateBlob(findColumn(columnName), value);
		}

		// Two steps convert the flag: true becomes 1, and 1 != 0 gives true again; false becomes 0
		// and then false. The index update therefore receives the caller's value.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBoolean(string columnName, bool value)
		{
			// Maps the bool to 1 or 0 before the comparison below recovers it.
			int intValue = !value ? 0 : 1;
			updateBoolean(findColumn(columnName), intValue != 0);
		}

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateByte(string columnName, byte value)
		{
			// Widening the byte to int and then narrowing it back is lossless, so the index update
			// receives the original byte.
			int intValue = value;
			updateByte(findColumn(columnName), (byte)intValue);
		}

		// The array reference is passed on, not copied.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBytes(string columnName, byte[] value)
		{
			updateBytes(findColumn(columnName), value);
		}

		// This is the Clob-object update by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateClob(string columnName, Clob value)
		{
			updateClob(findColumn(columnName), value);
		}

		// This is the date update by name without a calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateDate(string columnName, Date value)
		{
			updateDate(findColumn(columnName), value);
		}

		// This is the date update by name with the calendar forwarded unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateDate(string columnName, Date value, java.util.Calendar cal)
		{
			updateDate(findColumn(columnName), value, cal);
		}

		// This forwards the double to updateDouble(int), which is separate from
		// updateBinaryDouble.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateDouble(string columnName, double value)
		{
			updateDouble(findColumn(columnName), value);
		}

		// This forwards the float to updateFloat(int), which is separate from updateBinaryFloat.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateFloat(string columnName, float value)
		{
			updateFloat(findColumn(columnName), value);
		}

		// This forwards the int directly.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateInt(string columnName, int value)
		{
			updateInt(findColumn(columnName), value);
		}

		// This forwards the long directly.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateLong(string columnName, long value)
		{
			updateLong(findColumn(columnName), value);
		}

		// This is the NClob-object update by name.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNClob(string columnName, NClob value)
		{
			updateNClob(findColumn(columnName), value);
		}

		// This forwards the national string after resolving the column.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNString(string columnName, string value)
		{
			updateNString(findColumn(columnName), value);
		}

		// This forwards the untyped object.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateObject(string columnName, object value)
		{
			updateObject(findColumn(columnName), value);
		}

		// scaleOrLength is forwarded without interpretation.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateObject(string columnName, object value, int scaleOrLength)
		{
			updateObject(findColumn(columnName), value, scaleOrLength);
		}

		// This forwards to the JDBC Ref update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateRef(string columnName, Ref value)
		{
			updateRef(findColumn(columnName), value);
		}

		// This forwards to the JDBC RowId update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateRowId(string columnName, RowId value)
		{
			updateRowId(findColumn(columnName), value);
		}

		// Widening the short to int and narrowing it back is lossless, so for example -5 reaches
		// updateShort(int, short) as -5.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateShort(string columnName, short value)
		{
			int intValue = value;
			updateShort(findColumn(columnName), (short)intValue);
		}

		// This forwards the SQLXML value.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateSQLXML(string columnName, SQLXML value)
		{
			updateSQLXML(findColumn(columnName), value);
		}

		// This forwards the string to updateString(int), which is separate from updateFixedCHAR.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateString(string columnName, string value)
		{
			updateString(findColumn(columnName), value);
		}

		// This is the time update without a calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTime(string columnName, Time value)
		{
			updateTime(findColumn(columnName), value);
		}

		// This is the time update with the calendar passed through.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTime(string columnName, Time value, java.util.Calendar cal)
		{
			updateTime(findColumn(columnName), value, cal);
		}

		// This is the timestamp update without a calendar.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTimestamp(string columnName, Timestamp value)
		{
			updateTimestamp(findColumn(columnName), value);
		}

		// This is the timestamp update with the calendar passed through.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTimestamp(string columnName, Timestamp value, java.util.Calendar cal)
		{
			updateTimestamp(findColumn(columnName), value, cal);
		}

		// This forwards the URL.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateURL(string columnName, java.net.URL value)
		{
			updateURL(findColumn(columnName), value);
		}

		// This forwards to updateARRAY(int), the driver ARRAY path.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateARRAY(string columnName, oracle.sql.ARRAY value)
		{
			updateARRAY(findColumn(columnName), value);
		}

		// This forwards only to updateBFILE(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBFILE(string columnName, oracle.sql.BFILE value)
		{
			updateBFILE(findColumn(columnName), value);
		}

		// This forwards only to updateBfile(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBfile(string columnName, oracle.sql.BFILE value)
		{
			updateBfile(findColumn(columnName), value);
		}

		// Calls the float overload of updateBinaryFloat(int, ...), not updateFloat.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryFloat(string columnName, float value)
		{
			updateBinaryFloat(findColumn(columnName), value);
		}

		// The BINARY_FLOAT object selects the object overload at compile time.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryFloat(string columnName, oracle.sql.BINARY_FLOAT value)
		{
			updateBinaryFloat(findColumn(columnName), value);
		}

		// This calls the primitive double overload of updateBinaryDouble.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryDouble(string columnName, double value)
		{
			updateBinaryDouble(findColumn(columnName), value);
		}

		// The BINARY_DOUBLE object selects the object overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryDouble(string columnName, oracle.sql.BINARY_DOUBLE value)
		{
			updateBinaryDouble(findColumn(columnName), value);
		}

		// This forwards to the driver BLOB update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBLOB(string columnName, oracle.sql.BLOB value)
		{
			updateBLOB(findColumn(columnName), value);
		}

		// This forwards to the driver CHAR update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCHAR(string columnName, oracle.sql.CHAR value)
		{
			updateCHAR(findColumn(columnName), value);
		}

		// This forwards to the driver CLOB update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCLOB(string columnName, oracle.sql.CLOB value)
		{
			updateCLOB(findColumn(columnName), value);
		}

		// This forwards the result set reference to updateCursor(int, ResultSet).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCursor(string columnName, ResultSet value)
		{
			updateCursor(findColumn(columnName), value);
		}

		// This forwards the CustomDatum value.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCustomDatum(string columnName, oracle.sql.CustomDatum value)
		{
			updateCustomDatum(findColumn(columnName), value);
		}

		// This forwards to the driver DATE update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateDATE(string columnName, oracle.sql.DATE value)
		{
			updateDATE(findColumn(columnName), value);
		}

		// This forwards to updateFixedCHAR(int), not updateString.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateFixedCHAR(string columnName, string value)
		{
			updateFixedCHAR(findColumn(columnName), value);
		}

		// This forwards to the day-to-second interval update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateINTERVALDS(string columnName, oracle.sql.INTERVALDS value)
		{
			updateINTERVALDS(findColumn(columnName), value);
		}

		// This forwards to the year-to-month interval update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateINTERVALYM(string columnName, oracle.sql.INTERVALYM value)
		{
			updateINTERVALYM(findColumn(columnName), value);
		}

		// This forwards to the driver NUMBER update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNUMBER(string columnName, oracle.sql.NUMBER value)
		{
			updateNUMBER(findColumn(columnName), value);
		}

		// This forwards to the driver OPAQUE update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateOPAQUE(string columnName, oracle.sql.OPAQUE value)
		{
			updateOPAQUE(findColumn(columnName), value);
		}

		// This forwards the Datum to updateOracleObject(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateOracleObject(string columnName, oracle.sql.Datum value)
		{
			updateOracleObject(findColumn(columnName), value);
		}

		// This forwards the ORAData value.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateORAData(string columnName, oracle.sql.ORAData value)
		{
			updateORAData(findColumn(columnName), value);
		}

		// This forwards to the driver RAW update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateRAW(string columnName, oracle.sql.RAW value)
		{
			updateRAW(findColumn(columnName), value);
		}

		// This targets updateREF(int) only; updateRefType is reached through its own name
		// overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateREF(string columnName, oracle.sql.REF value)
		{
			updateREF(findColumn(columnName), value);
		}

		// This targets updateRefType(int) only, although it takes the same REF argument as
		// updateREF.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateRefType(string columnName, oracle.sql.REF value)
		{
			updateRefType(findColumn(columnName), value);
		}

		// This forwards to the driver ROWID update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateROWID(string columnName, oracle.sql.ROWID value)
		{
			updateROWID(findColumn(columnName), value);
		}

		// This forwards to the driver STRUCT update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateSTRUCT(string columnName, oracle.sql.STRUCT value)
		{
			updateSTRUCT(findColumn(columnName), value);
		}

		// This forwards to the local-time-zone timestamp update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTIMESTAMPLTZ(string columnName, oracle.sql.TIMESTAMPLTZ value)
		{
			updateTIMESTAMPLTZ(findColumn(columnName), value);
		}

		// This forwards to the time-zone timestamp update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTIMESTAMPTZ(string columnName, oracle.sql.TIMESTAMPTZ value)
		{
			updateTIMESTAMPTZ(findColumn(columnName), value);
		}

		// This forwards to the driver TIMESTAMP update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateTIMESTAMP(string columnName, oracle.sql.TIMESTAMP value)
		{
			updateTIMESTAMP(findColumn(columnName), value);
		}

		// This is the BLOB stream update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBlob(string columnName, java.io.InputStream value)
		{
			updateBlob(findColumn(columnName), value);
		}

		// This is the BLOB stream update that forwards the long length unchanged.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBlob(string columnName, java.io.InputStream value, long length)
		{
			updateBlob(findColumn(columnName), value, length);
		}

		// This is the CLOB Reader update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateClob(string columnName, java.io.Reader value)
		{
			updateClob(findColumn(columnName), value);
		}

		// This is the CLOB Reader update that forwards the long length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateClob(string columnName, java.io.Reader value, long length)
		{
			updateClob(findColumn(columnName), value, length);
		}

		// This is the NClob Reader update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNClob(string columnName, java.io.Reader value)
		{
			updateNClob(findColumn(columnName), value);
		}

		// This is the NClob Reader update that forwards the long length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNClob(string columnName, java.io.Reader value, long length)
		{
			updateNClob(findColumn(columnName), value, length);
		}

		// This is the ASCII stream update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateAsciiStream(string columnName, java.io.InputStream value)
		{
			updateAsciiStream(findColumn(columnName), value);
		}

		// The int length keeps its type, so this calls the int overload of updateAsciiStream(int,
		// ...).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateAsciiStream(string columnName, java.io.InputStream value, int length)
		{
			updateAsciiStream(findColumn(columnName), value, length);
		}

		// The long length keeps its type, so this calls the long overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateAsciiStream(string columnName, java.io.InputStream value, long length)
		{
			updateAsciiStream(findColumn(columnName), value, length);
		}

		// This is the binary stream update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryStream(string columnName, java.io.InputStream value)
		{
			updateBinaryStream(findColumn(columnName), value);
		}

		// The int-length forwarder stays on the int overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryStream(string columnName, java.io.InputStream value, int length)
		{
			updateBinaryStream(findColumn(columnName), value, length);
		}

		// The long-length forwarder stays on the long overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateBinaryStream(string columnName, java.io.InputStream value, long length)
		{
			updateBinaryStream(findColumn(columnName), value, length);
		}

		// This is the character stream update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCharacterStream(string columnName, java.io.Reader value)
		{
			updateCharacterStream(findColumn(columnName), value);
		}

		// The int length selects the int overload of updateCharacterStream.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCharacterStream(string columnName, java.io.Reader value, int length)
		{
			updateCharacterStream(findColumn(columnName), value, length);
		}

		// The long length selects the long overload.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateCharacterStream(string columnName, java.io.Reader value, long length)
		{
			updateCharacterStream(findColumn(columnName), value, length);
		}

		// This is the national character stream update without a length.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNCharacterStream(string columnName, java.io.Reader value)
		{
			updateNCharacterStream(findColumn(columnName), value);
		}

		// This forwards the long length to the national character stream update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNCharacterStream(string columnName, java.io.Reader value, long length)
		{
			updateNCharacterStream(findColumn(columnName), value, length);
		}

		// This forwards the int length to the Unicode stream update.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateUnicodeStream(string columnName, java.io.InputStream value, int length)
		{
			updateUnicodeStream(findColumn(columnName), value, length);
		}

		// This resolves the name and returns the AuthorizationIndicator from the abstract index
		// overload declared further down.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual oracle.jdbc.OracleResultSet.AuthorizationIndicator getAuthorizationIndicator(string columnName)
		{
			return getAuthorizationIndicator(findColumn(columnName));
		}

		// This sets the named column to null through the abstract updateNull(int).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void updateNull(string columnName)
		{
			updateNull(findColumn(columnName));
		}

		// Only interfaces are accepted. For an interface, the result is whether this object is an
		// instance of it, so an interface it does not implement gives false. A class argument
		// throws instead of returning false. A null iface is not checked for, so the isInterface
		// call fails before any SQLException is built.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual bool isWrapperFor(java.lang.Class iface)
		{
			if (iface.isInterface())
				return iface.isInstance(this);
			// Builds the driver SQLException with error code 177. The connection argument is
			// whatever getConnectionDuringExceptionHandling returns, which is null unless a
			// subclass overrides it.
			throw DatabaseError.createSqlException(getConnectionDuringExceptionHandling(), 177);
		}

		// Returns this object itself, never a separate delegate, and only when iface is an
		// interface that this object implements. Both a class argument and an unimplemented
		// interface raise the same error, unlike isWrapperFor, which returns false for the latter.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual object unwrap(java.lang.Class iface)
		{
			if (iface.isInterface() && iface.isInstance(this))
				return this;
			// This is the same error path as isWrapperFor: code 177 with the connection that the
			// overridable hook supplies.
			throw DatabaseError.createSqlException(getConnectionDuringExceptionHandling(), 177);
		}

		// HideFromJava keeps this member out of the Java view of the type, while .NET callers
		// still see it. A subclass must implement it.
		[HideFromJava]
		public abstract bool isClosed();

		// This is hidden from Java in the same way; the holdability value comes entirely from the
		// subclass.
		[HideFromJava]
		public abstract int getHoldability();

		// This is a typed object read, hidden from Java and left abstract.
		[HideFromJava]
		public abstract object getObject(int columnIndex, java.lang.Class type);

		// This name-keyed typed read is abstract, unlike the other name overloads; it does not
		// route through findColumn here, so each subclass decides how to resolve the name.
		[HideFromJava]
		public abstract object getObject(string columnName, java.lang.Class type);

		// This is the index form that getAuthorizationIndicator(string) calls after lookup.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract oracle.jdbc.OracleResultSet.AuthorizationIndicator getAuthorizationIndicator(int columnIndex);

		// This is the index form behind updateNull(string).
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateNull(int columnIndex);

		// This is left abstract; the base class holds no statement reference of its own.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void closeStatementOnClose();

		// This is paired with getAutoRefetch; the setting's storage and effect are defined only by
		// subclasses.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void setAutoRefetch(bool autoRefetch);

		// This returns the auto-refetch setting that the subclass keeps.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool getAutoRefetch();

		// Warnings are tracked entirely by the subclass; the base class keeps no warning chain.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract SQLWarning getWarnings();

		// This clears whatever warning chain getWarnings reports in the subclass.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void clearWarnings();

		// The cursor name comes from the subclass.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract string getCursorName();

		// Column metadata comes from the subclass. Nothing in the base class consults it,
		// including findColumn's callers here.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.sql.ResultSetMetaData getMetaData();

		// This advances the cursor. The abstract close is also what Dispose calls.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool next();

		// This is called directly and through Dispose, so an override runs whether the caller
		// closes explicitly or uses a using block.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void close();

		// This reports whether the last column read was SQL NULL; each subclass tracks that state
		// itself.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool wasNull();

		// This is the first of the cursor-position queries, all abstract.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool isBeforeFirst();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool isAfterLast();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool isFirst();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool isLast();

		// This and the following positioning commands are abstract; the base class holds no row
		// pointer.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void beforeFirst();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void afterLast();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool first();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool last();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getRow();

		// This moves to the given row number; the rules for zero and negative values are left to
		// the override.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool absolute(int row);

		// This moves by the given offset; its range checks are left to the override.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool relative(int rows);

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool previous();

		// The accepted direction values and any validation are up to the subclass.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void setFetchDirection(int direction);

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getFetchDirection();

		// The rules for a zero or negative fetch size are up to the subclass.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void setFetchSize(int rows);

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getFetchSize();

		// This returns the result set type the subclass reports.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getType();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract int getConcurrency();

		// This is the first of the row-editing operations, which work together with the update
		// methods above; their required call order is defined by subclasses.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void insertRow();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void updateRow();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void deleteRow();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void refreshRow();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void moveToInsertRow();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void cancelRowUpdates();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract void moveToCurrentRow();

		// This returns the statement through the JDBC interface; getOracleStatement below is the
		// internal typed counterpart.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract java.sql.Statement getStatement();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool rowUpdated();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool rowInserted();

		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		public abstract bool rowDeleted();

		// This is an internal abstract member, so only subclasses in this assembly can supply it.
		[ThrowsAttribute(new string[] { "java.sql.SQLException" })]
		internal abstract OracleStatement getOracleStatement();

		// This supplies the connection given to DatabaseError.createSqlException in isWrapperFor
		// and unwrap. The base version returns null, so those errors are built without a
		// connection unless a subclass overrides this.
		protected internal virtual oracle.jdbc.@internal.OracleConnection getConnectionDuringExceptionHandling()
		{
			return null;
		}

		// This is an explicit IDisposable implementation. Calling Dispose, including at the end of
		// a C# using block, runs the abstract close(), so disposal and close share a single code
		// path.
		void System.IDisposable.Dispose()
		{
			close();
		}

	}
}
