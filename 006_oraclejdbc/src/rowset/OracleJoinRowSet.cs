/*
 * Builds a joined rowset in memory by folding each added rowset into this one with a nested-loop
 * inner join on match columns. The addRowSet overloads that take a column index or name first set
 * the match column on the caller's rowset and then pass it to the Joinable overload. That overload
 * validates the input, wraps it as an OracleCachedRowSet, and allows the join only while joinType
 * is 1. doInnerJoin either seeds this rowset from the first input or replaces its rows and
 * metadata with the joined result. addedRowSets and addedRowSetNames record the inputs in join
 * order for getRowSets, getRowSetNames and getWhereClause.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace oracle.jdbc.rowset
{
    [Serializable]
    [Implements(new []{ "javax.sql.rowset.JoinRowSet" })]
    public class OracleJoinRowSet : OracleWebRowSet, javax.sql.rowset.JoinRowSet, javax.sql.rowset.WebRowSet, javax.sql.rowset.CachedRowSet, javax.sql.RowSet, java.sql.ResultSet, java.sql.Wrapper, java.lang.AutoCloseable, javax.sql.rowset.Joinable
    {
        // Holds the same text that setNewColumnMetaData appends as a literal to the names of match
        // columns.
        private const string MATCH_COLUMN_SUFFIX = "#MATCH_COLUMN";

        public const bool TRACE = false;

        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        public OracleJoinRowSet()
        {
            // Defaults to 1, the only join type that addRowSet and setJoinType accept, matching
            // the single true entry in supportedJoins.
            joinType = 1;
            addedRowSets = new java.util.Vector();
            addedRowSetNames = new java.util.Vector();
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            162,
            164,
            194,
            136,
            137,
            136,
            102,
            135,
            108,
            103,
            162,
            113,
            103,
            167
        })]
        private OracleCachedRowSet checkAndWrapRowSet(javax.sql.RowSet rowSetToJoin)
        {
            OracleCachedRowSet oracleCachedRowSet;
            // An OracleCachedRowSet is used as the same instance, so the join reads the caller's
            // object directly; it is not copied.
            if (rowSetToJoin is OracleCachedRowSet)
            {
                oracleCachedRowSet = (OracleCachedRowSet)rowSetToJoin;
            }
            else if (rowSetToJoin is OracleJDBCRowSet)
            {
                // An OracleJDBCRowSet is copied into a new cached rowset through populate, because
                // doInnerJoin needs size, beforeFirst and random getObject access on a cached
                // rowset.
                oracleCachedRowSet = new OracleCachedRowSet();
                oracleCachedRowSet.populate((java.sql.ResultSet)rowSetToJoin);
                // Copies the JDBC rowset's match column indexes to the copy, because populate
                // alone does not give the new object the columns the join should compare.
                int[] matchColumnIndexes = ((OracleJDBCRowSet)rowSetToJoin).getMatchColumnIndexes();
                oracleCachedRowSet.setMatchColumn(matchColumnIndexes);
            }
            else
            {
                // Any other RowSet type is rejected with a SQLException built by DatabaseError,
                // and it is thrown after its stack trace is filled in.
                java.sql.SQLException t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 354);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            return oracleCachedRowSet;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            162,
            197,
            98,
            136,
            172
        })]
        private string getMatchColumnTableName(javax.sql.RowSet rs)
        {
            // Stays null for rowsets that do not derive from OracleRowSet, and addRowSet still
            // records that null, so getRowSetNames can return null entries.
            string result = null;
            if (rs is OracleRowSet)
            {
                result = ((OracleRowSet)rs).getTableName();
            }

            return result;
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            161,
            194,
            173,
            113,
            135,
            209,
            104,
            136,
            103,
            167,
            188,
            168,
            191,
            13,
            141,
            99,
            137,
            136,
            99,
            226,
            59,
            232,
            73,
            250,
            52,
            235,
            81,
            141,
            169,
            106,
            137,
            140,
            99,
            137,
            136,
            99,
            226,
            59,
            232,
            73,
            132,
            209,
            105,
            232,
            69,
            232,
            40,
            235,
            92,
            166,
            104,
            130,
            144,
            103,
            134,
            140,
            135,
            99,
            137,
            108,
            108,
            139,
            99,
            226,
            57,
            232,
            75,
            135,
            170,
            141,
            17,
            232,
            69,
            137,
            138,
            246,
            60,
            232,
            73,
            233,
            29,
            235,
            59,
            235,
            109,
            103,
            103,
            113,
            233,
            72
        })]
        private void doInnerJoin(OracleCachedRowSet innerJoinRS)
        {
            // The first rowset is not joined with anything: this rowset takes over its metadata,
            // rows and match columns. The check works because addRowSet appends to addedRowSets
            // only after this method returns.
            if (addedRowSets.isEmpty())
            {
                setMetaData((javax.sql.RowSetMetaData)innerJoinRS.getMetaData());
                populate((java.sql.ResultSet)innerJoinRS);
                setMatchColumn(innerJoinRS.getMatchColumnIndexes());
                return;
            }

            // Collects the joined rows and becomes the new row store once every left and right
            // pair has been compared.
            java.util.Vector vector = new java.util.Vector(100);
            OracleRowSetMetaData oracleRowSetMetaData = new OracleRowSetMetaData(10);
            int[] array = getMatchColumnIndexes();
            int[] matchColumnIndexes = innerJoinRS.getMatchColumnIndexes();
            // Result width is all left columns plus the right columns minus the right match
            // columns, which are dropped as duplicates of the left ones. For example, 4 left
            // columns plus 3 right columns with 1 match column gives 4 + 3 - 1 = 6.
            int num = getMetaData().getColumnCount() + innerJoinRS.getMetaData().getColumnCount() - matchColumnIndexes.Length;
            oracleRowSetMetaData.setColumnCount(num);
            // Combined table name, such as "EMP#DEPT", given to the left match columns in the new
            // metadata.
            string text = new java.lang.StringBuilder().append(getTableName()).append("#").append(innerJoinRS.getTableName()).toString();
            // Left columns keep their positions 1 to colCount. Any column listed in this rowset's
            // match indexes is flagged so that it gets the match suffix and the combined table
            // name.
            for (int i = 1; i <= colCount; i++)
            {
                int num2 = 0;
                for (int j = 0; j < array.Length; j++)
                {
                    if (i == array[j])
                    {
                        num2 = 1;
                        break;
                    }
                }

                // Source and target index are both i, because left columns do not move in the
                // joined layout.
                setNewColumnMetaData(i, oracleRowSetMetaData, i, (javax.sql.RowSetMetaData)rowsetMetaData, num2 != 0, text);
            }

            // array2 maps each right column to its new position after the left columns, or to -1
            // when it is a match column that is dropped.
            javax.sql.RowSetMetaData rowsetMetaData2 = (javax.sql.RowSetMetaData)innerJoinRS.getMetaData();
            int num3 = rowsetMetaData2.getColumnCount();
            // Right columns are numbered from colCount + 1. For example, with colCount 4, 3 right
            // columns and match index {2}, array2 becomes {5, -1, 6}.
            int num4 = colCount + 1;
            int[] array2 = new int[num3];
            for (int k = 1; k <= num3; k++)
            {
                int num2 = 0;
                for (int l = 0; l < matchColumnIndexes.Length; l++)
                {
                    if (k == matchColumnIndexes[l])
                    {
                        num2 = 1;
                        break;
                    }
                }

                if (num2 == 0)
                {
                    // Right columns reach this call only when they are not match columns, so they
                    // always keep their own name and table name.
                    setNewColumnMetaData(num4, oracleRowSetMetaData, k, rowsetMetaData2, num2 != 0, text);
                    array2[k - 1] = num4;
                    num4++;
                }
                else
                {
                    array2[k - 1] = -1;
                }
            }

            // Nested loop that compares every left row with every right row, so the work grows
            // with the product of the two row counts.
            beforeFirst();
            int num5 = innerJoinRS.size();
            for (int m = 1; m <= rowCount; m++)
            {
                next();
                // Rewinds the right rowset for each left row, because the inner loop moves its
                // cursor with next.
                innerJoinRS.beforeFirst();
                for (int n = 1; n <= num5; n++)
                {
                    innerJoinRS.next();
                    int num2 = 1;
                    // Match columns are paired by position: the n-th left match index is compared
                    // with the n-th right match index. The loop runs over the number of left match
                    // columns.
                    for (int num6 = 0; num6 < array.Length; num6++)
                    {
                        object @object = getObject(array[num6]);
                        object object2 = innerJoinRS.getObject(matchColumnIndexes[num6]);
                        // Uses Java equals, so both the value and the boxed type must agree; for
                        // example, an Integer 5 is not equal to a Long 5.
                        if (!java.lang.Object.instancehelper_equals(@object, object2))
                        {
                            num2 = 0;
                            break;
                        }
                    }

                    if (num2 != 0)
                    {
                        // Each matching pair produces one new row of the joined width, so a left
                        // row that matches several right rows appears several times.
                        OracleRow oracleRow = new OracleRow(num, true);
                        for (int num7 = 1; num7 <= colCount; num7++)
                        {
                            // Left values are copied to the same positions they had before the
                            // join.
                            oracleRow.updateObject(num7, getObject(num7));
                        }

                        for (int num7 = 1; num7 <= num3; num7++)
                        {
                            // Skips right match columns, since the left copy of those values is
                            // already in the row.
                            if (array2[num7 - 1] != -1)
                            {
                                oracleRow.updateObject(array2[num7 - 1], innerJoinRS.getObject(num7));
                            }
                        }

                        vector.add(oracleRow);
                    }
                }
            }

            // Replaces the rows and resets the cursor and row count before installing the new
            // metadata. The next addRowSet therefore joins against this accumulated result, and
            // the left match indexes still point at the same columns because left columns keep
            // their positions.
            rows = vector;
            presentRow = 0;
            rowCount = rows.size();
            setMetaData(oracleRowSetMetaData);
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            48,
            131,
            113,
            103,
            167,
            136,
            113,
            103,
            167,
            109,
            141,
            191,
            2,
            135,
            109,
            109,
            226,
            72,
            113,
            103,
            231,
            69
        })]
        public virtual void addRowSet(javax.sql.rowset.Joinable j)
        {
            // A null argument is rejected with a SQLException before anything else is checked.
            java.sql.SQLException t;
            if ((object)j == null)
            {
                t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 350);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            // Only Joinable objects that are also RowSets can be joined. Other types are rejected
            // with their own SQLException.
            if (!(j is javax.sql.RowSet))
            {
                t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 351);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            // The table name is read from the original argument, not from the wrapped copy, so a
            // JDBC rowset's name comes from the object the caller passed in.
            OracleCachedRowSet oracleCachedRowSet = checkAndWrapRowSet((javax.sql.RowSet)j);
            string matchColumnTableName = getMatchColumnTableName((javax.sql.RowSet)j);
            // Only joinType 1 performs a join. Cases 0, 4 and every other value raise the same
            // SQLException, and nothing is recorded.
            switch (joinType)
            {
                case 1:
                    doInnerJoin(oracleCachedRowSet);
                    // The original Joinable is stored, not the wrapped copy, and it is stored only
                    // after the join returns without error. getWhereClause later casts these
                    // entries to OracleRowSet.
                    addedRowSets.add(j);
                    addedRowSetNames.add(matchColumnTableName);
                    break;
                case 0:
                case 4:
                default:
                    t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 352);
                    java.lang.Throwable.instancehelper_fillInStackTrace(t);
                    throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            158,
            215,
            99,
            111,
            111,
            111,
            175,
            131,
            255,
            11,
            69,
            175,
            142,
            111,
            111,
            111,
            111,
            111,
            111,
            111,
            111,
            143,
            131,
            203,
            209
        })]
        private void setNewColumnMetaData(int newColIndex, javax.sql.RowSetMetaData newRowSetMetaData, int rsmdIndex, javax.sql.RowSetMetaData rowsetMetaData, bool matchColumn, string jrsTableName)
        {
            // Copies every column attribute from the source position rsmdIndex to the target
            // position newColIndex in the new metadata.
            int num = matchColumn ? 1 : 0;
            newRowSetMetaData.setAutoIncrement(newColIndex, rowsetMetaData.isAutoIncrement(rsmdIndex));
            newRowSetMetaData.setCaseSensitive(newColIndex, rowsetMetaData.isCaseSensitive(rsmdIndex));
            newRowSetMetaData.setCatalogName(newColIndex, rowsetMetaData.getCatalogName(rsmdIndex));
            newRowSetMetaData.setColumnDisplaySize(newColIndex, rowsetMetaData.getColumnDisplaySize(rsmdIndex));
            if (num != 0)
            {
                // A match column keeps its source name with the match suffix appended; for
                // example, "DEPTNO" becomes "DEPTNO#MATCH_COLUMN". The name is read at
                // newColIndex, which equals rsmdIndex for the left columns that take this branch.
                newRowSetMetaData.setColumnName(newColIndex, new java.lang.StringBuilder().append(rowsetMetaData.getColumnName(newColIndex))
                    .append("#MATCH_COLUMN")
                    .toString());
            }
            else
            {
                newRowSetMetaData.setColumnName(newColIndex, rowsetMetaData.getColumnName(rsmdIndex));
            }

            // The label is set to the new name, so any label from the source column is replaced by
            // the name.
            newRowSetMetaData.setColumnLabel(newColIndex, newRowSetMetaData.getColumnName(newColIndex));
            newRowSetMetaData.setColumnType(newColIndex, rowsetMetaData.getColumnType(rsmdIndex));
            newRowSetMetaData.setColumnTypeName(newColIndex, rowsetMetaData.getColumnTypeName(rsmdIndex));
            newRowSetMetaData.setCurrency(newColIndex, rowsetMetaData.isCurrency(rsmdIndex));
            newRowSetMetaData.setNullable(newColIndex, rowsetMetaData.isNullable(rsmdIndex));
            newRowSetMetaData.setPrecision(newColIndex, rowsetMetaData.getPrecision(rsmdIndex));
            newRowSetMetaData.setScale(newColIndex, rowsetMetaData.getScale(rsmdIndex));
            newRowSetMetaData.setSchemaName(newColIndex, rowsetMetaData.getSchemaName(rsmdIndex));
            newRowSetMetaData.setSearchable(newColIndex, rowsetMetaData.isSearchable(rsmdIndex));
            newRowSetMetaData.setSigned(newColIndex, rowsetMetaData.isSigned(rsmdIndex));
            if (num != 0)
            {
                // Match columns take the combined table name instead of the source column's table
                // name.
                newRowSetMetaData.setTableName(newColIndex, jrsTableName);
                return;
            }

            newRowSetMetaData.setTableName(newColIndex, rowsetMetaData.getTableName(rsmdIndex));
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        public virtual void addRowSet(javax.sql.RowSet rs, int i)
        {
            ((OracleRowSet)rs).setMatchColumn(i);
            // Runs after the match column has been set by index on the caller's rowset itself. A
            // rowset that is not an OracleRowSet fails with an invalid cast before anything is
            // joined.
            addRowSet((javax.sql.rowset.Joinable)rs);
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        public virtual void addRowSet(javax.sql.RowSet rs, string str)
        {
            ((OracleRowSet)rs).setMatchColumn(str);
            // Same as the index overload, except that the match column is chosen by name on the
            // caller's rowset before the join.
            addRowSet((javax.sql.rowset.Joinable)rs);
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [LineNumberTable(new byte[]
        {
            160,
            109,
            134,
            113,
            103,
            167,
            135,
            112,
            238,
            61,
            230,
            71
        })]
        [Throws(new []{ "java.sql.SQLException" })]
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        public virtual void addRowSet(javax.sql.RowSet[] rsarr, int[] iarr)
        {
            java.sql.SQLException t;
            // The two arrays must have the same length. If they do not, a SQLException is thrown
            // before any rowset is changed or joined.
            if (rsarr.Length != iarr.Length)
            {
                t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 353);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            // Joins each pair in array order. If a later join fails, the rowsets already joined
            // stay in the result and in the recorded lists.
            int num = 0;
            while (true)
            {
                if (num >= rsarr.Length)
                {
                    break;
                }

                ((OracleRowSet)rsarr[num]).setMatchColumn(iarr[num]);
                // Each rowset goes through the Joinable overload, so it gets the same validation
                // and joinType check as a single add.
                addRowSet((javax.sql.rowset.Joinable)rsarr[num]);
                num++;
            }
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [LineNumberTable(new byte[]
        {
            160,
            156,
            134,
            113,
            103,
            167,
            135,
            112,
            238,
            61,
            230,
            71
        })]
        [Throws(new []{ "java.sql.SQLException" })]
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        public virtual void addRowSet(javax.sql.RowSet[] rsarr, string[] strarr)
        {
            java.sql.SQLException t;
            // Same length rule as the index overload: a mismatch throws before any rowset is
            // touched.
            if (rsarr.Length != strarr.Length)
            {
                t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 353);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            // Sets each match column by name and joins the rowsets in array order. Earlier joins
            // are not undone if a later one fails.
            int num = 0;
            while (true)
            {
                if (num >= rsarr.Length)
                {
                    break;
                }

                ((OracleRowSet)rsarr[num]).setMatchColumn(strarr[num]);
                addRowSet((javax.sql.rowset.Joinable)rsarr[num]);
                num++;
            }
        }
        [Throws(new []{ "java.sql.SQLException" })]
        public virtual java.util.Collection getRowSets()
        {
            // Returns the internal Vector itself rather than a copy, so changes the caller makes
            // to it also change what getWhereClause reads.
            return addedRowSets;
        }

        [LineNumberTable(new byte[]
        {
            160,
            206,
            108,
            104,
            135,
            11,
            198
        })]
        [Throws(new []{ "java.sql.SQLException" })]
        public virtual string[] getRowSetNames()
        {
            // Copies the recorded names, in join order, into a string array. Entries are null for
            // rowsets that were not OracleRowSets.
            object[] array = addedRowSetNames.toArray();
            string[] array2 = new string[array.Length];
            int num = 0;
            while (true)
            {
                if (num >= array.Length)
                {
                    break;
                }

                array2[num] = (string)array[num];
                num++;
            }

            return array2;
        }

        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            160,
            242,
            172,
            139
        })]
        public virtual javax.sql.rowset.CachedRowSet toCachedRowSet()
        {
            // The copy's command is set to an empty string; this rowset's own command is not
            // changed.
            OracleCachedRowSet obj = (OracleCachedRowSet)createCopy();
            obj.setCommand("");
            return obj;
        }

        public virtual int getJoinType()
        {
            return joinType;
        }

        [LineNumberTable(392)]
        public virtual bool supportsCrossJoin()
        {
            // The five flags are indexed as cross, inner, left outer, right outer and full, and
            // only the inner-join flag is true.
            return supportedJoins[0];
        }

        [LineNumberTable(405)]
        public virtual bool supportsInnerJoin()
        {
            return supportedJoins[1];
        }

        [LineNumberTable(418)]
        public virtual bool supportsLeftOuterJoin()
        {
            return supportedJoins[2];
        }

        [LineNumberTable(431)]
        public virtual bool supportsRightOuterJoin()
        {
            return supportedJoins[3];
        }

        [LineNumberTable(444)]
        public virtual bool supportsFullJoin()
        {
            return supportedJoins[4];
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [MethodImpl(MethodImplOptions.NoInlining)]
        [Throws(new []{ "java.sql.SQLException" })]
        [LineNumberTable(new byte[]
        {
            161,
            92,
            132,
            113,
            103,
            167,
            167
        })]
        public virtual void setJoinType(int i)
        {
            // Accepts only 1, the same value addRowSet requires. Any other value throws and leaves
            // joinType unchanged.
            if (i != 1)
            {
                java.sql.SQLException t = oracle.jdbc.driver.DatabaseError.createSqlException(base.getConnectionDuringExceptionHandling(), 352);
                java.lang.Throwable.instancehelper_fillInStackTrace(t);
                throw java.lang.Throwable.__nb13fd5996ee5e4f6b5d3ea20(t);
            }

            joinType = i;
        }

        /// <exception cref="java.sql.SQLException"></exception>
        [LineNumberTable(new byte[]
        {
            161,
            118,
            110,
            134,
            102,
            140,
            114,
            103,
            103,
            232,
            71,
            149,
            133,
            172,
            116,
            105,
            105,
            137,
            140,
            133,
            172,
            255,
            82,
            57,
            235,
            78,
            99,
            99,
            99,
            228,
            35,
            235,
            96,
            140
        })]
        [Throws(new []{ "java.sql.SQLException" })]
        [MethodImpl(MethodImplOptions.Synchronized | MethodImplOptions.NoInlining)]
        public virtual string getWhereClause()
        {
            // With fewer than two recorded rowsets there is nothing to pair, so the result is the
            // bare word "WHERE" without a terminating semicolon.
            if (addedRowSets.size() < 2)
            {
                return "WHERE";
            }

            java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
            stringBuffer.append("WHERE\n");
            // Each rowset is compared with the one added just before it. For example, A, B and C
            // with one match column each give "WHERE\n(A.x = B.y)\nAND\n(B.y = C.z);".
            OracleRowSet oracleRowSet = (OracleRowSet)addedRowSets.get(0);
            int[] array = oracleRowSet.getMatchColumnIndexes();
            java.sql.ResultSetMetaData metaData = oracleRowSet.getMetaData();
            string tableName = oracleRowSet.getTableName();
            for (int i = 1; i < addedRowSets.size(); i++)
            {
                if (i > 1)
                {
                    stringBuffer.append("\nAND\n");
                }

                OracleRowSet oracleRowSet2 = (OracleRowSet)addedRowSets.get(i);
                int[] matchColumnIndexes = oracleRowSet2.getMatchColumnIndexes();
                java.sql.ResultSetMetaData metaData2 = oracleRowSet2.getMetaData();
                string tableName2 = oracleRowSet2.getTableName();
                // Conditions are paired by position, and the loop runs over the previous rowset's
                // count of match columns.
                for (int j = 0; j < array.Length; j++)
                {
                    if (j > 0)
                    {
                        stringBuffer.append("\nAND\n");
                    }

                    stringBuffer.append(new java.lang.StringBuilder().append("(")
                        .append(tableName)
                        .append(".")
                        .append(metaData.getColumnName(array[j]))
                        .append(" = ")
                        .append(tableName2)
                        .append(".")
                        .append(metaData2.getColumnName(matchColumnIndexes[j]))
                        .append(")")
                        .toString());
                }

                // Moves the window forward so the current rowset becomes the left side of the next
                // comparison.
                array = matchColumnIndexes;
                metaData = metaData2;
                tableName = tableName2;
            }

            stringBuffer.append(";");
            return stringBuffer.toString();
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override object getObject(int index, java.lang.Class type)
        {
            throw new java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleJoinRowSet.getObject(ILjava.lang.Class;)Ljava.lang.Object;");
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override object getObject(string columnName, java.lang.Class type)
        {
            throw new java.lang.AbstractMethodError("oracle.jdbc.rowset.OracleJoinRowSet.getObject(Ljava.lang.String;Ljava.lang.Class;)Ljava.lang.Object;");
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override void updateObject(int index, object x, java.sql.SQLType targetSqlType, int scaleOrLength)
        {
            java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, index, x, targetSqlType, scaleOrLength);
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override void updateObject(string columnName, object x, java.sql.SQLType targetSqlType, int scaleOrLength)
        {
            java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnName, x, targetSqlType, scaleOrLength);
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override void updateObject(int index, object x, java.sql.SQLType targetSqlType)
        {
            java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, index, x, targetSqlType);
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        public override void updateObject(string columnName, object x, java.sql.SQLType targetSqlType)
        {
            java.sql.ResultSet.__na40e6986bcdc442f47163b81(this, columnName, x, targetSqlType);
        }

        void IDisposable.Dispose()
        {
            // Lets a C# using block or an explicit Dispose close the rowset through close.
            close();
        }
        [HideFromJava]
        protected OracleJoinRowSet(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context)
            : base(info, context)
        {
        }

        // Accepts only 1 for inner join, because setJoinType rejects every other value.
        private int joinType;

        // Holds the original Joinable objects in the order they were joined; it is parallel to
        // addedRowSetNames.
        private java.util.Vector addedRowSets;

        // Holds the table name for each entry in addedRowSets at the same index, or null for a
        // rowset that is not an OracleRowSet.
        private java.util.Vector addedRowSetNames;
        private object lockForJoinActions;

        static OracleJoinRowSet()
        {
            // Uses the same index order as the supports methods, from cross join to full join,
            // with only inner join enabled.
            supportedJoins = new[]
            {
                false,
                true,
                false,
                false,
                false
            };
        }

        private static bool[] supportedJoins;
    }
}
