// Stands in for the SCCM site's own store, shared by the SCCM SDK stand-in (this folder) and the WMI stand-in (stubs/Wmi):
// the SCCM site database that the SQL Server stand-in serves (stubs/SccmSite/SCCM.sql), reached through SqlClient with the
// connection string SCCMDB of the hosting application's configuration. A site class SMS_X is kept in the table v_X, one column
// per property (SMS_R_System in v_R_System, SMS_Collection in v_Collection, ...), so a WQL query runs as SQL once its class
// names the table and its 'string' literals (with \ escapes) become parameters.
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data.SqlClient;
using System.Text;
using System.Text.RegularExpressions;

static class SiteStore
{
    internal static SqlConnection Open()
    {
        var connection = new SqlConnection(ConfigurationManager.ConnectionStrings["SCCMDB"].ConnectionString);
        connection.Open();
        return connection;
    }

    // Runs sql with @p0, @p1, ... set to values; answers its rows, each a dictionary of column to value (null for NULL).
    internal static List<Dictionary<string, object>> Query(string sql, params object[] values)
    {
        var rows = new List<Dictionary<string, object>>();
        using (var connection = Open())
        using (var command = new SqlCommand(sql, connection))
        {
            for (int i = 0; i < values.Length; i++) command.Parameters.AddWithValue("@p" + i, values[i] ?? DBNull.Value);
            using (var reader = command.ExecuteReader())
                while (reader.Read())
                {
                    var row = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    for (int i = 0; i < reader.FieldCount; i++) row[reader.GetName(i)] = reader.IsDBNull(i) ? null : reader.GetValue(i);
                    rows.Add(row);
                }
        }
        return rows;
    }

    internal static string Table(string className)
    {
        return "v_" + className.Substring("SMS_".Length);
    }

    // A WQL query (SELECT ... FROM SMS_X [WHERE ...]) run on the store.
    internal static List<Dictionary<string, object>> Wql(string wql)
    {
        var sql = new StringBuilder();
        var values = new List<object>();
        for (int i = 0; i < wql.Length; i++)
        {
            if (wql[i] != '\'') { sql.Append(wql[i]); continue; }
            var literal = new StringBuilder();
            for (i++; i < wql.Length && wql[i] != '\''; i++) literal.Append(wql[i] == '\\' ? wql[++i] : wql[i]);
            sql.Append("@p" + values.Count);
            values.Add(literal.ToString());
        }
        return Query(Regex.Replace(sql.ToString(), @"\bFROM\s+(\w+)", m => "FROM " + Table(m.Groups[1].Value), RegexOptions.IgnoreCase),
            values.ToArray());
    }
}
