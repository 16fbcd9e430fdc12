/*
 * Adds the registerOutParameter overloads that take an SQLType, each passing its arguments through
 * to CallableStatement's default implementation with this object as the receiver. It also routes
 * .NET disposal to close(). The HideFromJava attributes keep these forwarding methods out of Java
 * stack walks, stack traces and Java-visible code.
 */
using java.io;
using java.lang;
using java.math;
using java.sql;
using java.util;
using oracle.jdbc;
using oracle.jdbc.driver;
using oracle.jdbc.@internal;
using oracle.sql;
using IKVM.Attributes;
using System.Runtime.CompilerServices;

#pragma warning disable 1591

namespace oracle.jdbc.driver
{
	internal partial class OracleClosedStatement : Object, oracle.jdbc.@internal.OracleCallableStatement, oracle.jdbc.OracleCallableStatement, CallableStatement, PreparedStatement, Statement, Wrapper, AutoCloseable, oracle.jdbc.OraclePreparedStatement, oracle.jdbc.OracleStatement, oracle.jdbc.@internal.OraclePreparedStatement, oracle.jdbc.@internal.OracleStatement
	{
		[HideFromJava(HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace | HideFromJavaFlags.Code)]
		public virtual void registerOutParameter(int parameterIndex, SQLType sqlType, string typeName)
		{
			// The explicit cast is needed because the default implementation is a static helper
			// that takes the interface instance as its first argument.
			CallableStatement.__DefaultMethods.registerOutParameter((CallableStatement)this, parameterIndex, sqlType, typeName);
		}

		[HideFromJava(HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace | HideFromJavaFlags.Code)]
		public virtual void registerOutParameter(string parameterName, SQLType sqlType)
		{
			// The name-keyed overloads forward the same way, and the scale and typeName variants
			// pass their extra argument on unchanged.
			CallableStatement.__DefaultMethods.registerOutParameter((CallableStatement)this, parameterName, sqlType);
		}

		[HideFromJava(HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace | HideFromJavaFlags.Code)]
		public virtual void registerOutParameter(string parameterName, SQLType sqlType, int scale)
		{
			CallableStatement.__DefaultMethods.registerOutParameter((CallableStatement)this, parameterName, sqlType, scale);
		}

		[HideFromJava(HideFromJavaFlags.StackWalk | HideFromJavaFlags.StackTrace | HideFromJavaFlags.Code)]
		public virtual void registerOutParameter(string parameterName, SQLType sqlType, string typeName)
		{
			CallableStatement.__DefaultMethods.registerOutParameter((CallableStatement)this, parameterName, sqlType, typeName);
		}

		void System.IDisposable.Dispose()
		{
			// A using block therefore ends the statement through close(), so .NET disposal and
			// JDBC closing share one path.
			close();
		}
	}
}
