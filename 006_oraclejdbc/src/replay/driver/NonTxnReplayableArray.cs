/*
 * The abstract proxy base for SQL array objects in the non-transactional replay driver. The
 * ProxyFor attribute names the three array interfaces it stands in for. The proxy annotations mark
 * which abstract members act as the delegate and creator accessors and which hooks run before a
 * call, on a SQLException, and after a call. Three of the hooks forward straight to
 * NonTxnReplayableBase. postForAll first passes this object's failover manager to any returned
 * replay object, then runs the base post step.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
using java.io;
using java.lang;
using java.lang.reflect;
using java.sql;
using java.util;
using java.util.logging;
using oracle.jdbc.proxy.annotation;
using oracle.jdbc.replay.driver;
namespace oracle.jdbc.replay.driver
{
	[ImplementsAttribute(new string[] { "oracle.jdbc.replay.driver.Replayable" })]
	[ProxyFor(typeof(global::java.sql.Array), typeof(global::oracle.jdbc.OracleArray), typeof(global::oracle.jdbc.@internal.OracleArray))]
	public abstract class NonTxnReplayableArray : global::oracle.jdbc.replay.driver.NonTxnReplayableBase, global::oracle.jdbc.replay.driver.Replayable
	{
		// The static constructor passes an identical string literal rather than this constant, so
		// changing one does not change the other.
		private const string ARRAY_FEATURE_LOGGER_NAME = "oracle.jdbc.internal.replay.NonTxnReplayableArray";

		[LineNumberTable(new byte[] { 159, 129, 165, 198, 103, 143 })]
		static NonTxnReplayableArray()
		{
			// This base static call runs before the logger field is assigned.
			global::oracle.jdbc.replay.driver.NonTxnReplayableBase.atr();
			// Because the field is set to null just before the check, the branch below always
			// runs, and the logger always comes from ReplayLoggerFactory.
			ARRAY_REPLAY_LOGGER = (global::java.util.logging.Logger)null;
			if (ARRAY_REPLAY_LOGGER == null)
			{
				ARRAY_REPLAY_LOGGER = global::oracle.jdbc.replay.driver.ReplayLoggerFactory.getLogger("oracle.jdbc.internal.replay.NonTxnReplayableArray");
			}
		}

		// This field is static, so every instance of every subclass shares one logger.
		private static global::java.util.logging.Logger ARRAY_REPLAY_LOGGER;

		// Concrete subclasses supply these three accessors; this class only declares them with
		// their marker attributes.
		[global::oracle.jdbc.proxy.annotation.GetDelegateAttribute]
		protected internal abstract override object getDelegate();

		[global::oracle.jdbc.proxy.annotation.SetDelegateAttribute]
		protected internal abstract override void setDelegate(object obj);

		[global::oracle.jdbc.proxy.annotation.GetCreatorAttribute]
		protected internal abstract override object getCreator();

		[MethodImpl(MethodImplOptions.NoInlining)]
		[SpecialName]
		protected internal static void atl()
		{
		}

		// All four getResultSet overloads carry the CREATE result policy, and each declares
		// SQLException.
		[Throws(new string[] { "java.sql.SQLException" })]
		[global::oracle.jdbc.proxy.annotation.ProxyResultAttribute(typeof(global::oracle.jdbc.proxy.annotation.ProxyResultPolicy), "CREATE")]
		public abstract global::java.sql.ResultSet getResultSet();

		[Throws(new string[] { "java.sql.SQLException" })]
		[global::oracle.jdbc.proxy.annotation.ProxyResultAttribute(typeof(global::oracle.jdbc.proxy.annotation.ProxyResultPolicy), "CREATE")]
		public abstract global::java.sql.ResultSet getResultSet(long index, int count);

		// The Signature attribute records the map's generic type as String keys to Class values,
		// which the plain Map parameter does not show.
		[Throws(new string[] { "java.sql.SQLException" })]
		[Signature("(JILjava/util/Map<Ljava/lang/String;Ljava/lang/Class<*>;>;)Ljava/sql/ResultSet;")]
		[global::oracle.jdbc.proxy.annotation.ProxyResultAttribute(typeof(global::oracle.jdbc.proxy.annotation.ProxyResultPolicy), "CREATE")]
		public abstract global::java.sql.ResultSet getResultSet(long index, int count, global::java.util.Map map);

		[Throws(new string[] { "java.sql.SQLException" })]
		[Signature("(Ljava/util/Map<Ljava/lang/String;Ljava/lang/Class<*>;>;)Ljava/sql/ResultSet;")]
		[global::oracle.jdbc.proxy.annotation.ProxyResultAttribute(typeof(global::oracle.jdbc.proxy.annotation.ProxyResultPolicy), "CREATE")]
		public abstract global::java.sql.ResultSet getResultSet(global::java.util.Map map);

		[MethodImpl(MethodImplOptions.NoInlining)]
		[LineNumberTable((ushort)47)]
		public NonTxnReplayableArray()
		{
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		[LineNumberTable(new byte[] { 20, 107 })]
		[global::oracle.jdbc.proxy.annotation.Pre]
		protected internal override void preForAll(global::java.lang.reflect.Method m, object obj, params object[] objParams)
		{
			base.preForAll(m, obj, objParams);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[LineNumberTable(new byte[] { 40, 106 })]
		[Throws(new string[] { "java.sql.SQLException" })]
		protected internal override void onErrorVoidForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			base.onErrorVoidForAll(m, sqle);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[LineNumberTable((ushort)97)]
		[Throws(new string[] { "java.sql.SQLException" })]
		protected internal override object onErrorForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			return base.onErrorForAll(m, sqle);
		}

		// Runs on each call's result. A result that is not a NonTxnReplayableBase, including null,
		// skips the block and reaches the base step unchanged.
		[MethodImpl(MethodImplOptions.NoInlining)]
		[global::oracle.jdbc.proxy.annotation.Post]
		[LineNumberTable(new byte[] { 27, 136, 103, 172 })]
		protected internal override object postForAll(global::java.lang.reflect.Method m, object obj)
		{
			if (obj is global::oracle.jdbc.replay.driver.NonTxnReplayableBase)
			{
				global::oracle.jdbc.replay.driver.NonTxnReplayableBase nonTxnReplayableBase = (global::oracle.jdbc.replay.driver.NonTxnReplayableBase)obj;
				{
					// The manager is attached before base.postForAll runs, so the base step
					// already sees the result carrying this object's failover manager.
					nonTxnReplayableBase.setFailoverManager(getFailoverManager());
				}
			}
			return base.postForAll(m, obj);
		}
	}
}
