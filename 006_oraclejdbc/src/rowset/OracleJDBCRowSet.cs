/*
 * Forwards the two inherited match-column checks through two entry points each: a shadowing method
 * tagged as an access stub and hidden from Java reflection and stack traces, and a separately
 * named wrapper hidden from Java. All four bodies only call the base implementation, so any
 * behaviour, including the exceptions they raise, comes from OracleRowSet.
 */
using IKVM.Attributes;

namespace oracle.jdbc.rowset
{
    public partial class OracleJDBCRowSet : OracleRowSet
    {
        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        [NameSig("<accessstub>4|checkIfMatchColumnIndexesSet", "()V")]
        protected internal new void checkIfMatchColumnIndexesSet()
        {
            base.checkIfMatchColumnIndexesSet();
        }

        [HideFromJava]
        protected internal void baseCheckIfMatchColumnIndexesSet()
        {
            base.checkIfMatchColumnIndexesSet();
        }

        [HideFromJava(HideFromJavaFlags.Reflection | HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace)]
        [NameSig("<accessstub>5|checkIfMatchColumnNamesSet", "()V")]
        protected internal new void checkIfMatchColumnNamesSet()
        {
            base.checkIfMatchColumnNamesSet();
        }

        [HideFromJava]
        protected internal void baseCheckIfMatchColumnNamesSet()
        {
            base.checkIfMatchColumnNamesSet();
        }

        /// <summary>
        /// Empty subclass of IKVM's CallerID with only a parameterless constructor and no state of
        /// its own.
        /// </summary>
        private sealed class CallerIdentity : ikvm.@internal.CallerID
        {
            internal CallerIdentity()
            {
            }
        }
    }
}
