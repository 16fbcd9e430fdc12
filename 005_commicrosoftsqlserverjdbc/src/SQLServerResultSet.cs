/*
 * Builds a table indexed by JavaType ordinal that maps READER, INPUTSTREAM and SQLXML to 1, 2 and
 * 3 and leaves the rest at 0, so a JavaType can be branched on as a plain integer.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.Serialization;
using IKVM.Attributes;
using IKVM.Runtime;
using com.microsoft.sqlserver.jdbc;

#pragma warning disable 108, 162

namespace com.microsoft.sqlserver.jdbc
{
    public partial class SQLServerResultSet : java.lang.Object, System.Runtime.Serialization.ISerializable
    {
        internal partial class ck : java.lang.Object
        {

            static ck()
            {
                // The table is sized from values() so every ordinal has a slot, and unset slots
                // keep the default 0.
                aou = new int[com.microsoft.sqlserver.jdbc.JavaType.values().Length]; 
                try {
                    // Each entry has its own try, so a NoSuchFieldError skips only that constant
                    // and the others still get their numbers.
                    aou[com.microsoft.sqlserver.jdbc.JavaType.READER.ordinal()] = 1;
                }
                catch(java.lang.NoSuchFieldError) {
                }
                try {
                    aou[com.microsoft.sqlserver.jdbc.JavaType.INPUTSTREAM.ordinal()] = 2;
                }
                catch(java.lang.NoSuchFieldError) {
                }
                try {
                    aou[com.microsoft.sqlserver.jdbc.JavaType.SQLXML.ordinal()] = 3;
                }
                catch(java.lang.NoSuchFieldError) {
                }
            }

            internal ck()
            {
            }
        }

        private sealed partial class dq : ikvm.@internal.CallerID
        {
            internal dq()
            {
            }
        }
    }
}
