// Part of the stand-in business server (see Server.cs): the server's data, one table per file of stubs/data,
// read at start and changed in memory by the save and update calls.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Xml.Linq;

namespace BusinessServer
{
    public sealed class Store
    {
        public DataSet Data { get; private set; }

        public Store(string dir)
        {
            Data = new DataSet("Store");
            foreach (var file in Directory.GetFiles(dir, "*.xml").OrderBy(f => f, StringComparer.Ordinal))
                Data.Tables.Add(Read(XElement.Load(file)));
        }

        static DataTable Read(XElement root)
        {
            var table = new DataTable(root.Name.LocalName);
            var types = ((string)root.Attribute("types") ?? "").Split(';').Where(s => s.Contains("="))
                .ToDictionary(s => s.Split('=')[0].Trim(), s => TypeOf(s.Split('=')[1].Trim()), StringComparer.OrdinalIgnoreCase);
            foreach (var name in types.Keys.Concat(root.Elements().SelectMany(r => r.Elements()).Select(c => c.Name.LocalName)))
                if (!table.Columns.Contains(name))
                    table.Columns.Add(name, types.ContainsKey(name) ? types[name] : typeof(string));
            foreach (var r in root.Elements())
            {
                var row = table.NewRow();
                foreach (var c in r.Elements())
                {
                    var type = table.Columns[c.Name.LocalName].DataType;
                    row[c.Name.LocalName] = type == typeof(byte[]) ? Convert.FromBase64String(c.Value)
                        : type == typeof(Guid) ? (object)new Guid(c.Value)
                        : Convert.ChangeType(c.Value, type, CultureInfo.InvariantCulture);
                }
                table.Rows.Add(row);
            }
            return table;
        }

        static Type TypeOf(string name)
        {
            switch (name.ToLowerInvariant())
            {
                case "int": return typeof(int);
                case "long": return typeof(long);
                case "decimal": return typeof(decimal);
                case "double": return typeof(double);
                case "bool": return typeof(bool);
                case "datetime": return typeof(DateTime);
                case "guid": return typeof(Guid);
                case "base64": return typeof(byte[]);
                default: return typeof(string);
            }
        }

        public DataTable Table(string name)
        {
            var t = Data.Tables[name];
            if (t == null) throw new Fault("The business server stand-in has no table " + name + " in stubs/data");
            return t;
        }

        /// <summary>The rows of a table that fit a DataTable.Select filter (all rows without one).</summary>
        public DataRow[] Rows(string table, string filter = null)
        {
            return Table(table).Select(filter);
        }

        /// <summary>A DataSet holding copies of these tables under their own names, as the ASMX services answer.</summary>
        public DataSet Copy(params string[] tables)
        {
            var ds = new DataSet("NewDataSet");
            foreach (var t in tables) ds.Tables.Add(Table(t).Copy());
            return ds;
        }

        /// <summary>A DataSet holding a copy of a table with only the rows that fit a DataTable.Select filter.</summary>
        public DataSet CopyWhere(string table, string filter)
        {
            var ds = new DataSet("NewDataSet");
            var t = Table(table).Clone();
            ds.Tables.Add(t);
            foreach (var r in Rows(table, filter)) t.ImportRow(r);
            return ds;
        }

        public int NextId(string table, string column)
        {
            var t = Table(table);
            return t.Rows.Count == 0 ? 1 : t.Rows.Cast<DataRow>().Max(r => Convert.ToInt32(r[column])) + 1;
        }
    }
}
