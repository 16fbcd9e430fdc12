/*
 * Wraps an NClob (java.sql.NClob and both Oracle NClob interfaces) as a replay proxy that reuses
 * the CLOB proxy behaviour of NonTxnReplayableClob. The proxy framework runs the Pre-annotated
 * hooks before a delegated call, the Post hook on its result, and the OnError hooks when the call
 * throws SQLException. Most hooks forward straight to the base class. Calls matching the listed
 * setString and truncate signatures also go through preForClobWrites, which forwards only while
 * the failover manager reports ENABLED_NOT_REPLAYING. Results that are themselves replayable
 * proxies are given this proxy's failover manager, so objects reached from this NClob share it.
 */
using System;
namespace oracle.jdbc.replay.driver
{
	[global::oracle.jdbc.proxy.annotation.ProxyFor(new global::System.Type[] { typeof(global::java.sql.NClob), typeof(global::oracle.jdbc.OracleNClob), typeof(global::oracle.jdbc.@internal.OracleNClob) })]
	[global::IKVM.Attributes.Implements(new string[] { "oracle.jdbc.replay.driver.Replayable" })]
	public abstract class NonTxnReplayableNClob : global::oracle.jdbc.replay.driver.NonTxnReplayableClob, Replayable
	{
		
		// Feature name passed to ReplayLoggerFactory.getLogger in the static initializer.
		private const string NCLOB_FEATURE_LOGGER_NAME = "oracle.jdbc.internal.replay.NonTxnReplayableNClob";

		// Shared by all instances and assigned in the static initializer; in this class it is used
		// only for the FINER entry and exit traces in preForClobWrites.
		private static global::java.util.logging.Logger NCLOB_REPLAY_LOGGER;

		/// <summary>
		/// Dummy method to be overridden
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.GetDelegate]
		protected internal abstract override object getDelegate();

		/// <summary>
		/// Dummy method to be overridden
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.SetDelegate]
		protected internal abstract override void setDelegate(object obj);

		/// <summary>
		/// getCreator
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.GetCreator]
		protected internal abstract override object getCreator();

		// Has an empty body, so a call to it does nothing beyond making the runtime run this
		// class's static initializer first, as the static initializer here does for its base
		// class.
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal static void aui()
		{
		}

		// public constructor
		[global::IKVM.Attributes.LineNumberTable(43)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public NonTxnReplayableNClob() : base()
		{
		}

		/// <summary>
		/// Common preForXXX operations
		/// </summary>
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 16, 107 })]
		[global::oracle.jdbc.proxy.annotation.Pre]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void preForAll(global::java.lang.reflect.Method m, object obj, params object[] objarr)
		{
			// No NClob-specific step is added; the base class's common preprocessing runs
			// unchanged.
			base.preForAll(m, obj, objarr);
		}

		/// <summary>
		/// Preprocessing for NCLOB writes (setString / truncate).
		/// Only hands over to the CLOB preprocessing while replay is enabled and not replaying;
		/// otherwise it is a noop.
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.Pre]
		[global::oracle.jdbc.proxy.annotation.Methods(new object[] { (byte)64, "Loracle/jdbc/proxy/annotation/Methods;", "signatures", new object[] { (byte)91, new object[] { (byte)64, "Loracle/jdbc/proxy/annotation/Signature;", "name", "setString", "args", new object[] { (byte)91, new object[] { (byte)99, "J" }, new object[] { (byte)99, "Ljava/lang/String, IKVM/OpenJDK/Core, Version=8/1/5717/0, Culture=neutral, PublicKeyToken=13235d27fcbfff58;" } } }, new object[] { (byte)64, "Loracle/jdbc/proxy/annotation/Signature;", "name", "setString", "args", new object[] { (byte)91, new object[] { (byte)99, "J" }, new object[] { (byte)99, "Ljava/lang/String, IKVM/OpenJDK/Core, Version=8/1/5717/0, Culture=neutral, PublicKeyToken=13235d27fcbfff58;" }, new object[] { (byte)99, "I" }, new object[] { (byte)99, "I" } } }, new object[] { (byte)64, "Loracle/jdbc/proxy/annotation/Signature;", "name", "truncate", "args", new object[] { (byte)91, new object[] { (byte)99, "J" } } } } })]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 29, 140, 104, 129, 223, 8, 137, 151 })]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void preForClobWrites(global::java.lang.reflect.Method m, object obj, params object[] objarr)
		{
			// The lifecycle is read once from the failover manager and compared with the
			// ENABLED_NOT_REPLAYING constant; any other state ends the method before any logging
			// or base preprocessing happens.
			global::oracle.jdbc.replay.driver.FailoverManagerImpl.ReplayLifecycle replayLifecycle = this.atm.getReplayLifecycle();
			global::oracle.jdbc.replay.driver.FailoverManagerImpl.ReplayLifecycle eNABLED_NOT_REPLAYING;
			eNABLED_NOT_REPLAYING = global::oracle.jdbc.replay.driver.FailoverManagerImpl.ReplayLifecycle.ENABLED_NOT_REPLAYING;
			if (replayLifecycle != eNABLED_NOT_REPLAYING)
			{
				// Returning here means the write goes ahead with no CLOB write preprocessing and
				// no trace output, for example while a replay is in progress.
				return;
			}
			// The array fills both placeholders, {0} with this proxy and {1} with the method name,
			// so a truncate call logs "entering preForClobWrites(truncate)".
			NCLOB_REPLAY_LOGGER.log(java.util.logging.Level.FINER, "On nclob {0}, entering preForClobWrites({1})", new object[]{this, m.getName()});
			// Base CLOB write handling is reached only in the ENABLED_NOT_REPLAYING state.
			base.preForClobWrites(m, obj, objarr);
			// This exit trace is skipped if the base call throws, because it is not inside a
			// finally block.
			NCLOB_REPLAY_LOGGER.log(java.util.logging.Level.FINER, "On nclob {0}, exiting preForClobWrites()", this);
		}

		/// <summary>
		/// Common Post conditions shared by all methods
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.Post]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 48, 136, 103, 172 })]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object postForAll(global::java.lang.reflect.Method m, object obj)
		{
			object obj2;
			bool flag;
			obj2 = obj;
			// The "is" test is false for null and for plain values, so those pass through to the
			// base handler without any manager being attached.
			flag = obj2 is global::oracle.jdbc.replay.driver.NonTxnReplayableBase;
			if (flag)
			{
				global::oracle.jdbc.replay.driver.NonTxnReplayableBase nonTxnReplayableBase;
				global::oracle.jdbc.replay.driver.FailoverManagerImpl failoverManager;
				nonTxnReplayableBase = (global::oracle.jdbc.replay.driver.NonTxnReplayableBase)obj2;
				failoverManager = this.getFailoverManager();
				// Ties the returned proxy to the same failover manager as this one, before the
				// base post-processing runs on the result.
				nonTxnReplayableBase.setFailoverManager(failoverManager);
			}
			return base.postForAll(m, obj);
		}

		/// <summary>
		/// generalExceptionHandler is used to check trigger error if no other replay attempt is in progress
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[global::IKVM.Attributes.Throws(new string[] { "java.sql.SQLException" })]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 61, 106 })]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void onErrorVoidForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			// No NClob-specific handling for void calls; the base class decides what happens to
			// the SQLException.
			base.onErrorVoidForAll(m, sqle);
		}

		/// <summary>
		/// generalExceptionHandler is used to check trigger error if no other replay attempt is in progress
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[global::IKVM.Attributes.Throws(new string[] { "java.sql.SQLException" })]
		[global::IKVM.Attributes.LineNumberTable(118)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object onErrorForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			// For calls that return a value, the base handler's result is passed back unchanged.
			return base.onErrorForAll(m, sqle);
		}

		// static initializer
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 159, 130, 165, 198, 103, 143 })]
		static NonTxnReplayableNClob()
		{
			// Calling a static method of NonTxnReplayableClob first makes the runtime run that
			// class's static initializer before this one continues.
			global::oracle.jdbc.replay.driver.NonTxnReplayableClob.aue();
			NCLOB_REPLAY_LOGGER = null;
			if (NCLOB_REPLAY_LOGGER == null)
			{
				// The logger is fetched under the feature name when the class is first
				// initialized, before any instance method can log.
				NCLOB_REPLAY_LOGGER = global::oracle.jdbc.replay.driver.ReplayLoggerFactory.getLogger(NCLOB_FEATURE_LOGGER_NAME);
			}
		}
	}
}
