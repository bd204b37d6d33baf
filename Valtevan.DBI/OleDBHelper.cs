/*
 * Runs OLE DB commands against a given connection string and returns a filled DataSet, nothing, or
 * a single value. Each public method opens its own connection, binds every extra argument as a
 * parameter typed by GetParameterType, runs the command and closes the connection in finally.
 * Failures are written to the event log; only ExecuteNonQuery rethrows, while the other two return
 * a fallback value.
 */
using System;
using System.Data;
using System.Data.OleDb;
using System.Diagnostics;

namespace Valtevan.DBI
{
	public class OleDBHelper
	{
		public OleDBHelper()
		{
		}
		/// <summary> 
		/// This method takes a connection string, an sql string, and an array of parameters and 
		/// returns a DataSet 
		/// </summary> 

		public static System.Data.DataSet ExecuteDataSet(string connectionString, string commandString, params object[] commandParameters)
		{ 
			OleDbConnection objConn = null;
			OleDbCommand objCmd;
			OleDbDataAdapter objDataAdapter;
			// The caller gets this empty set if an exception occurs before the named set below is
			// created; after that point, the caller gets the named set as filled so far.
			System.Data.DataSet objDataSet = new System.Data.DataSet();
			try
			{
				objConn = new OleDbConnection();

				objConn.ConnectionString = connectionString; 
			
				objConn.Open();

				objCmd = new OleDbCommand(); 

				objCmd.Connection = objConn; 

				objCmd.CommandText  = commandString;

				// OLE DB binds parameters by position, so the arguments must follow the order of
				// the placeholders in commandString. A null argument throws at ToString and is
				// handled like any other failure.
				foreach(object parameter in commandParameters)
				{
					OleDbParameter objParam = objCmd.Parameters.Add(new OleDbParameter(parameter.ToString(), GetParameterType(parameter)));
					objParam.Value = parameter;
				}

				objDataSet = new System.Data.DataSet("Results");

				objDataAdapter = new OleDbDataAdapter();
				objDataAdapter.SelectCommand = objCmd;
				objDataAdapter.Fill(objDataSet);
			}
			catch(Exception e)
			{
				System.Diagnostics.EventLog.WriteEntry("ExecuteDataSet", e.Message);
			}
			finally
			{
				if (objConn != null) objConn.Close();
			}
			return objDataSet;
		}

		public static void ExecuteNonQuery(string connectionString, string commandString, params object[] commandParameters)
		{
			OleDbConnection objConn = null;
			try
			{
				objConn = new OleDbConnection(); 

				objConn.ConnectionString = connectionString; 
			
				objConn.Open();

				OleDbCommand objCmd = new OleDbCommand(); 
				objCmd.Connection = objConn; 
				objCmd.CommandText  = commandString;

				foreach (object parameter in commandParameters)
				{
					OleDbParameter objParam = objCmd.Parameters.Add(new OleDbParameter(parameter.ToString(), GetParameterType(parameter)));
					objParam.Value = parameter;
				}

				objCmd.ExecuteNonQuery();
			}
			catch(Exception e)
			{
				// The command text is logged with the message, unlike the other two methods, and the
				// caller is told that the write failed.
				System.Diagnostics.EventLog.WriteEntry("ExecuteNonQuery", e.Message + "--" + commandString);
				throw;
			}
			finally
			{
				if (objConn != null) objConn.Close();
			}
        }

		public static object ExecuteScalar(string connectionString, string commandString, params object[] commandParameters)
		{
			OleDbConnection objConn = null;
			OleDbCommand objCmd;
			// The caller receives this empty string when the command fails. When the command
			// succeeds, ExecuteScalar returns the first column of the first row, or null if the
			// result has no rows.
			object objReturn = "";
			try
			{
				objConn = new OleDbConnection(); 

				objConn.ConnectionString = connectionString; 
			
				objConn.Open();

				objCmd = new OleDbCommand(); 
				objCmd.Connection = objConn; 
				objCmd.CommandText  = commandString;

				foreach (object parameter in commandParameters)
				{
					OleDbParameter objParam = objCmd.Parameters.Add(new OleDbParameter(parameter.ToString(), GetParameterType(parameter)));
					objParam.Value = parameter;
				}

				objReturn = objCmd.ExecuteScalar();
			}
			catch(Exception e)
			{
				System.Diagnostics.EventLog.WriteEntry("ExecuteScalar", e.Message);
			}
			finally
			{
				if (objConn != null) objConn.Close();
			}
			return objReturn;
		}
		/// <summary>
		/// Only the text form is checked: both the int 42 and the string "42" parse as long and
		/// become BigInt. Text that parses as neither a long nor a date, such as "abc", stays
		/// VarChar.
		/// </summary>
		private static OleDbType GetParameterType(object Parameter)
		{
			OleDbType oType = OleDbType.VarChar;
			try
			{
                long.Parse(Parameter.ToString());
                oType = OleDbType.BigInt;
			}
			catch
			{
				try
				{
					DateTime.Parse(Parameter.ToString());
					oType = OleDbType.Date;
				}
				catch
				{
				}
			}
            return oType;
		}
	}
}
