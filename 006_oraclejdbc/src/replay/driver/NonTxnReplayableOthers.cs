/*
 * Wraps Savepoint, SQLOutput and OracleSavepoint objects as replay proxies for which each call
 * routed through preForAll switches replay off. That Pre hook asks the failover manager to disable
 * replay, naming the invoked method. When no manager is set, it logs a SEVERE message instead, and
 * it never calls the base preprocessing. postForAll and the SQLException hooks forward to the base
 * class. Unlike the other proxies in this document, postForAll does not hand the failover manager
 * on to returned proxies.
 */
using System;
namespace oracle.jdbc.replay.driver
{
	[global::oracle.jdbc.proxy.annotation.ProxyFor(new global::System.Type[] { typeof(global::java.sql.Savepoint), typeof(global::java.sql.SQLOutput), typeof(global::oracle.jdbc.OracleSavepoint) })]
	[global::IKVM.Attributes.Implements(new string[] { "oracle.jdbc.replay.driver.Replayable" })]
	public abstract class NonTxnReplayableOthers : global::oracle.jdbc.replay.driver.NonTxnReplayableBase, Replayable
	{
		
		// Feature name passed to ReplayLoggerFactory.getLogger in the static initializer.
		private const string OTHERS_FEATURE_LOGGER_NAME = "oracle.jdbc.internal.replay.NonTxnReplayableOthers";

		// Assigned in the static initializer; used by preForAll for FINER entry and exit traces
		// and for the SEVERE message when no manager is set.
		private static java.util.logging.Logger OTHERS_REPLAY_LOGGER;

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
		protected internal static void auk()
		{
		}

		// public constructor
		[global::IKVM.Attributes.LineNumberTable(41)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public NonTxnReplayableOthers() : base()
		{
		}

		/// <summary>
		/// Common preforms
		/// </summary>
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 14, 223, 8, 104, 249, 70, 213, 183 })]
		[global::oracle.jdbc.proxy.annotation.Pre]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override void preForAll(global::java.lang.reflect.Method m, object obj, params object[] objarr)
		{
			// The array fills {0} with this proxy and {1} with the method name, so a rollback call
			// would log "entering preForAll(rollback)".
			OTHERS_REPLAY_LOGGER.log(java.util.logging.Level.FINER, "On proxy {0}, entering preForAll({1})", new object[]{this, m.getName()});
			global::oracle.jdbc.replay.driver.FailoverManagerImpl aTM;
			aTM = this.atm;
			// With no failover manager there is nothing to disable, so the call proceeds and only
			// the SEVERE message below records the missing manager.
			if (aTM != null)
			{
				global::oracle.jdbc.replay.driver.FailoverManagerImpl aTM2;
				aTM2 = this.atm;
				int num;
				// The code is passed unchanged to disableReplayInternal together with the fixed
				// message text.
				num = 372;
				// The invoked Method is passed along, so the manager receives the call that caused
				// replay to be disabled; the final argument is null.
				aTM2.disableReplayInternal(m, num, "Replay disabled because of nonreplayable call", null);
			}
			else
			{
				// Reached only when atm is null; the call is not blocked, only logged.
				OTHERS_REPLAY_LOGGER.log(java.util.logging.Level.SEVERE, "On proxy {0}, failover manager not set", this);
			}
			// Logged on both branches, but not if disableReplayInternal throws.
			OTHERS_REPLAY_LOGGER.log(java.util.logging.Level.FINER, "On proxy {0}, exiting preForAll()", this);
		}

		/// <summary>
		/// Common Post conditions shared by all methods
		/// </summary>
		[global::IKVM.Attributes.LineNumberTable((ushort)87)]
		[global::oracle.jdbc.proxy.annotation.Post]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object postForAll(global::java.lang.reflect.Method m, object obj)
		{
			// Unlike the sibling proxies, a returned proxy is not given this proxy's failover
			// manager here; the result goes straight to the base handler.
			return base.postForAll(m, obj);
		}

		/// <summary>
		/// generalExceptionHandler is used to check trigger error if no other replay attempt is in progress
		/// </summary>
		[global::oracle.jdbc.proxy.annotation.OnError(typeof(global::java.sql.SQLException))]
		[global::IKVM.Attributes.Throws(new string[] { "java.sql.SQLException" })]
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 44, 106 })]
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
		[global::IKVM.Attributes.LineNumberTable(101)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal override object onErrorForAll(global::java.lang.reflect.Method m, global::java.sql.SQLException sqle)
		{
			// The base handler's result for a failed call is returned as is.
			return base.onErrorForAll(m, sqle);
		}

		// static initializer
		[global::IKVM.Attributes.LineNumberTable(new byte[]{ 159, 130, 101, 198, 103, 143 })]
		static NonTxnReplayableOthers()
		{
			// Calling a static method of NonTxnReplayableBase first makes the runtime run that
			// class's static initializer before this one continues.
			global::oracle.jdbc.replay.driver.NonTxnReplayableBase.atr();
			OTHERS_REPLAY_LOGGER = null;
			if (OTHERS_REPLAY_LOGGER == null)
			{
				// Fetched by feature name when the class is first initialized, so preForAll can
				// log from the first call on.
				OTHERS_REPLAY_LOGGER = global::oracle.jdbc.replay.driver.ReplayLoggerFactory.getLogger(OTHERS_FEATURE_LOGGER_NAME);
			}
		}
	}
}
