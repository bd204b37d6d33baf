/*
 * Builds a Jet OLE DB connection string for a database file in the application's DB folder.
 */
using System;

namespace IK_GNL
{
    public class VeriTabaniFonksiyonlari
    {
        public VeriTabaniFonksiyonlari()
        {
        }

        public static string BaglantiCumlesiGetir()
        {
            // Resolved from the app's base directory, not the current working directory.
            return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + AppDomain.CurrentDomain.BaseDirectory + @"DB\solrarex.use;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER";
        }
    }
}
