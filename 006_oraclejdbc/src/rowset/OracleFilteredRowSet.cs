/*
 * Adds a predicate-based filter on top of OracleWebRowSet so that cursor movement skips rows the
 * filter rejects. The one Predicate field is shared by next, previous and absolute, which test it
 * against the row set at each candidate position. checkAndFilterObject uses the same field to test
 * a single column value. absolute rebuilds its position by rewinding and calling next repeatedly,
 * so it counts only rows that pass the filter. With no filter set, every row is visible and every
 * value is accepted.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace oracle.jdbc.rowset
{
	[global::IKVM.Attributes.Implements(new string[] { "javax.sql.rowset.FilteredRowSet" })]
	[Serializable]
	public class OracleFilteredRowSet : OracleWebRowSet, javax.sql.rowset.FilteredRowSet, global::System.IDisposable
	{
		public const bool TRACE = false;

		// Null means no filtering; setFilter stores the given reference as is and getFilter
		// returns it.
		private javax.sql.rowset.Predicate predicate;

		[LineNumberTable(new byte[] { 50, 105, 130, 110, 130, 194, 142, 190, 98, 162, 
		142, 131, 102, 194 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public override bool next()
		{
			if (rowCount <= 0)
			{
				return false;
			}
			// presentRow is one-based, so a value at or beyond rowCount means the cursor is
			// already on or past the last row and there is nothing ahead.
			if (presentRow >= rowCount)
			{
				return false;
			}
			bool flag = false;
			// Advances one row at a time and stops at the first row the predicate accepts; if none
			// does, presentRow ends past rowCount and false is returned.
			do
			{
				presentRow++;
				if (predicate == null || (predicate != null && predicate.evaluate(this)))
				{
					flag = true;
					break;
				}
			}
			while (presentRow <= rowCount);
			if (flag)
			{
				// Listeners are told about the move only when an accepted row was found.
				notifyCursorMoved();
				return true;
			}
			return false;
		}

		[Throws(new string[] { "java.sql.SQLException" })]
		public virtual void setFilter(javax.sql.rowset.Predicate _Predicate)
		{
			predicate = _Predicate;
		}

		public virtual javax.sql.rowset.Predicate getFilter()
		{
			return predicate;
		}

		[LineNumberTable(new byte[] { 90, 141, 113, 103, 167, 105, 130, 105, 130, 194, 
		142, 190, 98, 162, 137, 131, 102, 194 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public override bool previous()
		{
			// Row sets of this type reject backward movement with error 344; absolute has the same
			// guard.
			if (((OracleRowSet)this).rowsetType == 1003)
			{
				global::java.sql.SQLException ex = global::oracle.jdbc.driver.DatabaseError.createSqlException(((OracleRowSet)this).getConnectionDuringExceptionHandling(), 344);
				global::java.lang.Throwable.instancehelper_fillInStackTrace(ex);
				throw global::java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(ex);
			}
			if (rowCount <= 0)
			{
				return false;
			}
			// Row 1, or the position before the first row, has nothing before it.
			if (presentRow <= 1)
			{
				return false;
			}
			bool flag = false;
			// Mirrors next but steps backward; when no earlier row passes, presentRow ends at
			// zero.
			do
			{
				presentRow--;
				if (predicate == null || (predicate != null && predicate.evaluate(this)))
				{
					flag = true;
					break;
				}
			}
			while (presentRow >= 1);
			if (flag)
			{
				notifyCursorMoved();
				return true;
			}
			return false;
		}

		[LineNumberTable(new byte[] { 160, 74, 141, 113, 103, 167, 113, 162, 146, 98, 
		167, 146, 104, 134, 162, 132, 102, 162 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public override bool absolute(int _Row)
		{
			if (((OracleRowSet)this).rowsetType == 1003)
			{
				global::java.sql.SQLException ex = global::oracle.jdbc.driver.DatabaseError.createSqlException(((OracleRowSet)this).getConnectionDuringExceptionHandling(), 344);
				global::java.lang.Throwable.instancehelper_fillInStackTrace(ex);
				throw global::java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(ex);
			}
			if (_Row == 0)
			{
				return false;
			}
			// The bound uses the unfiltered rowCount, so a target within it can still fail below
			// when fewer rows pass the filter.
			if (global::java.lang.Math.abs(_Row) > rowCount)
			{
				return false;
			}
			// Negative targets count from the end: with rowCount 10, -1 gives 10 and -3 gives 8.
			int num = ((_Row >= 0) ? _Row : (rowCount + _Row + 1));
			int num2 = 0;
			// Rewinds to before the first row, then each successful next moves to the next
			// accepted row, so the target is the num-th row passing the filter, not raw row num.
			// If next fails first, false is returned with the cursor where next left it.
			presentRow = 0;
			while (num2 < num && presentRow <= rowCount)
			{
				if (!next())
				{
					return false;
				}
				num2++;
			}
			if (num2 == num)
			{
				// Each next call has already notified listeners; this adds one more notice for the
				// final position.
				notifyCursorMoved();
				return true;
			}
			return false;
		}

		// Tests one value for column _Col against the filter; with no filter every value is
		// accepted, and a rejected value raises error 345.
		[LineNumberTable(new byte[] { 160, 116, 151, 113, 103, 199 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		protected internal override void checkAndFilterObject(int _Col, object _Val)
		{
			if (predicate == null)
			{
				return;
			}
			if (!predicate.evaluate(_Val, _Col))
			{
				global::java.sql.SQLException ex = global::oracle.jdbc.driver.DatabaseError.createSqlException(((OracleRowSet)this).getConnectionDuringExceptionHandling(), 345);
				global::java.lang.Throwable.instancehelper_fillInStackTrace(ex);
				throw global::java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(ex);
			}
		}

		// Both typed getObject overloads raise AbstractMethodError instead of returning a value.
		[HideFromJava]
		public override object getObject(int columnIndex, global::java.lang.Class type)
		{
			throw new global::java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleFilteredRowSet.getObject(ILjava.lang.Class;)Ljava.lang.Object;");
		}

		[HideFromJava]
		public override object getObject(string columnLabel, global::java.lang.Class type)
		{
			throw new global::java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleFilteredRowSet.getObject(Ljava.lang.String;Ljava.lang.Class;)Ljava.lang.Object;");
		}

		// These updateObject overloads pass the call to a static helper on java.sql.ResultSet,
		// with this row set as the target.
		[HideFromJava]
		public override void updateObject(int columnIndex, object value, global::java.sql.SQLType targetSqlType, int scaleOrLength)
		{
			global::java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnIndex, value, targetSqlType, scaleOrLength);
		}

		[HideFromJava]
		public override void updateObject(string columnLabel, object value, global::java.sql.SQLType targetSqlType, int scaleOrLength)
		{
			global::java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnLabel, value, targetSqlType, scaleOrLength);
		}

		[HideFromJava]
		public override void updateObject(int columnIndex, object value, global::java.sql.SQLType targetSqlType)
		{
			global::java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnIndex, value, targetSqlType);
		}

		[HideFromJava]
		public override void updateObject(string columnLabel, object value, global::java.sql.SQLType targetSqlType)
		{
			global::java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnLabel, value, targetSqlType);
		}

		// Lets C# using blocks release the row set through its close method.
		void global::System.IDisposable.Dispose()
		{
			((global::java.lang.AutoCloseable)this).close();
		}

		// Deserialization constructor; all state is restored by the base class.
		[HideFromJava]
		protected OracleFilteredRowSet(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context)
			: base(info, context)
		{
		}

		// Starts with no filter, so the row set behaves as unfiltered until setFilter is called.
		[LineNumberTable(new byte[] { 159, 178, 232, 69 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		[MethodImpl(MethodImplOptions.NoInlining)]
		public OracleFilteredRowSet()
		{
		}
	}
}
