/*
 * Wraps Ref objects (java.sql.Ref and both Oracle Ref interfaces) as replay proxies whose hooks
 * defer to NonTxnReplayableBase. The proxy framework runs the Pre hook before a delegated call,
 * the Post hook on its result, and the OnError hooks when the call throws SQLException. The only
 * added step is in postForAll: a result that is itself a NonTxnReplayableBase proxy is given this
 * proxy's failover manager before base post-processing, so objects reached through a Ref share it.
 */
using System;
namespace oracle.jdbc.replay.driver
{
	[global::oracle.jdbc.proxy.annotation.ProxyFor(new global::System.Type[] { typeof(global::java.sql.Ref), typeof(global::oracle.jdbc.OracleRef), typeof(global::oracle.jdbc.@internal.OracleRef) })]
	[global::IKVM.Attributes.Implements(new string[] { "oracle.jdbc.replay.driver.Replayable" })]
	public abstract class NonTxnReplayableRef : global::oracle.jdbc.replay.driver.NonTxnReplayableBase, Replayable
	{
		
		// Feature name passed to ReplayLoggerFactory.getLogger in the static initializer.
		private const string REF_FEATURE_LOGGER_NAME = "oracle.jdbc.internal.replay.NonTxnReplayableRef";

		// Assigned once in the static initializer and shared by all instances.
		private static global::java.util.logging.Logger REF_REPLAY_LOGGER;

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
		// class's static initializer first.
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal static void aul()
		{
		}

		// public constructor
		[global::IKVM.Attributes.LineNumberTable(40)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public NonTxnReplayableRef() : base()
		{
		}

		/// <summary>
		/// Common preforms
		/// </summary>
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 13, 107 })]
		[global::oracle.jdbc.proxy.annotation.Pre]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void preForAll(global::java.lang.reflect.Method m, object obj, params object[] objarr)
		{
			// No Ref-specific preprocessing; the base class's common step runs unchanged.
			base.preForAll(m, obj, objarr);
		}

		/// <summary>
		/// Common Post conditions shared by all methods
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.Post]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 20, 136, 103, 172 })]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object postForAll(global::java.lang.reflect.Method m, object obj)
		{
			object obj2;
			bool flag;
			obj2 = obj;
			// Null and non-proxy results fail the "is" test and reach the base handler without any
			// manager being set.
			flag = obj2 is global::oracle.jdbc.replay.driver.NonTxnReplayableBase;
			if (flag)
			{
				global::oracle.jdbc.replay.driver.NonTxnReplayableBase nonTxnReplayableBase;
				global::oracle.jdbc.replay.driver.FailoverManagerImpl failoverManager;
				nonTxnReplayableBase = (global::oracle.jdbc.replay.driver.NonTxnReplayableBase)obj2;
				failoverManager = this.getFailoverManager();
				// A proxy returned from a call on this Ref is bound to the same failover manager
				// as this one.
				nonTxnReplayableBase.setFailoverManager(failoverManager);
			}
			return base.postForAll(m, obj);
		}

		/// <summary>
		/// generalExceptionHandler is used to check trigger error if no other replay attempt is in progress
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[global::IKVM.Attributes.Throws(new string[] { "java.sql.SQLException" })]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 33, 106 })]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void onErrorVoidForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			// Void calls keep the base class's SQLException handling unchanged.
			base.onErrorVoidForAll(m, sqle);
		}

		/// <summary>
		/// generalExceptionHandler is used to check trigger error if no other replay attempt is in progress
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[global::IKVM.Attributes.Throws(new string[] { "java.sql.SQLException" })]
		[global::IKVM.Attributes.LineNumberTable(90)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object onErrorForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			// The base handler's result for a failed call is returned unchanged.
			return base.onErrorForAll(m, sqle);
		}

		// static initializer
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 159, 130, 69, 198, 103, 143 })]
		static NonTxnReplayableRef()
		{
			// Calling a static method of NonTxnReplayableBase first makes the runtime run that
			// class's static initializer before this one continues.
			global::oracle.jdbc.replay.driver.NonTxnReplayableBase.atr();
			REF_REPLAY_LOGGER = null;
			if (REF_REPLAY_LOGGER == null)
			{
				// The logger is fetched by feature name when the class is first initialized.
				REF_REPLAY_LOGGER = global::oracle.jdbc.replay.driver.ReplayLoggerFactory.getLogger(REF_FEATURE_LOGGER_NAME);
			}
		}
	}
}
