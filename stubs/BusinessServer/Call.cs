// Part of the stand-in business server (see Server.cs): what a handler is given (Call), and how its plain answer is
// shaped into the proxy's own return type (Shape).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Reflection;

namespace BusinessServer
{
    /// <summary>One incoming call: its arguments by parameter name, the login it carried, and the store.</summary>
    public sealed class Call
    {
        public string Action { get; private set; }
        public Store Store { get; private set; }
        public string UserName { get; internal set; }
        public string Password { get; internal set; }
        public string DealerCode { get; internal set; }
        public object[] Args { get; private set; }
        /// <summary>Values for the ref/out parameters of the operation, by name.</summary>
        public Dictionary<string, object> Outs { get; private set; }
        readonly string[] names;

        internal Call(string action, Store store, string[] names, object[] args)
        {
            Action = action;
            Store = store;
            this.names = names;
            Args = args;
            Outs = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        }

        /// <summary>An argument by its parameter name, or a member of it: "pSearchParams.OwnerID".</summary>
        public object Arg(string path)
        {
            var parts = path.Split('.');
            int i = Array.FindIndex(names, n => string.Equals(n, parts[0], StringComparison.OrdinalIgnoreCase));
            if (i < 0) throw new ArgumentException("no parameter " + parts[0] + " in " + Action);
            object v = Args[i];
            foreach (var part in parts.Skip(1)) v = Shape.Member(v, part);
            return v;
        }

        public int Int(string path)
        {
            var v = Arg(path);
            return v == null ? 0 : Convert.ToInt32(v, CultureInfo.InvariantCulture);
        }

        public string Str(string path)
        {
            return Convert.ToString(Arg(path), CultureInfo.InvariantCulture);
        }

        /// <summary>The reply of a BusinessObjectOutOf... result that holds these objects.</summary>
        public static object Ok(object list)
        {
            return new Dictionary<string, object> { { "IsError", false }, { "BusinessObjectList", list } };
        }

        public static object Error(string message)
        {
            return new Dictionary<string, object> { { "IsError", true }, { "ErrorMessage", message } };
        }
    }

    /// <summary>Turns plain values into the proxies' types by member name, and reads members of the proxies' objects.</summary>
    public static class Shape
    {
        public static object To(Type t, object v)
        {
            if (t == typeof(void)) return null;
            if (v == null || v is DBNull)
                return t.IsValueType && Nullable.GetUnderlyingType(t) == null ? Activator.CreateInstance(t) : null;
            if (t.IsInstanceOfType(v)) return v;
            var u = Nullable.GetUnderlyingType(t);
            if (u != null) return To(u, v);
            if (t.IsEnum) return v is string ? Enum.Parse(t, (string)v, true) : Enum.ToObject(t, Convert.ToInt64(v));
            if (t == typeof(Guid)) return new Guid(v.ToString());
            if (t == typeof(byte[]) && v is string) return Convert.FromBase64String((string)v);
            if (t.IsPrimitive || t == typeof(string) || t == typeof(decimal) || t == typeof(DateTime))
                return Convert.ChangeType(v, t, CultureInfo.InvariantCulture);
            if (t == typeof(DataSet) && v is DataTable)
            {
                var ds = new DataSet("NewDataSet");
                ds.Tables.Add(((DataTable)v).Copy());
                return ds;
            }
            var elem = t.IsArray ? t.GetElementType()
                : t.IsGenericType && t.GetGenericTypeDefinition() == typeof(List<>) ? t.GetGenericArguments()[0] : null;
            if (elem != null)
            {
                IEnumerable items = v is DataTable ? ((DataTable)v).Rows
                    : v is IEnumerable && !(v is string) && !(v is IDictionary) ? (IEnumerable)v : new[] { v };
                var list = (IList)Activator.CreateInstance(typeof(List<>).MakeGenericType(elem));
                foreach (var item in items) list.Add(To(elem, item));
                if (!t.IsArray) return list;
                var array = Array.CreateInstance(elem, list.Count);
                list.CopyTo(array, 0);
                return array;
            }
            var o = Activator.CreateInstance(t);
            foreach (var m in Members(v))
            {
                var p = t.GetProperty(m.Key, BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase);
                if (p != null && p.CanWrite && p.GetIndexParameters().Length == 0) { p.SetValue(o, To(p.PropertyType, m.Value), null); continue; }
                var f = t.GetField(m.Key, BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase);
                if (f != null) f.SetValue(o, To(f.FieldType, m.Value));
            }
            return o;
        }

        /// <summary>A member of an object, a row or a dictionary, by name (any case); null where it has none.</summary>
        public static object Member(object v, string name)
        {
            foreach (var m in Members(v))
                if (string.Equals(m.Key, name, StringComparison.OrdinalIgnoreCase)) return m.Value is DBNull ? null : m.Value;
            return null;
        }

        static IEnumerable<KeyValuePair<string, object>> Members(object v)
        {
            if (v == null) yield break;
            var row = v as DataRow;
            if (row != null)
            {
                foreach (DataColumn c in row.Table.Columns) yield return new KeyValuePair<string, object>(c.ColumnName, row[c]);
                yield break;
            }
            var dict = v as IDictionary;
            if (dict != null)
            {
                foreach (DictionaryEntry e in dict) yield return new KeyValuePair<string, object>(Convert.ToString(e.Key), e.Value);
                yield break;
            }
            foreach (var p in v.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance))
                if (p.CanRead && p.GetIndexParameters().Length == 0) yield return new KeyValuePair<string, object>(p.Name, p.GetValue(v, null));
            foreach (var f in v.GetType().GetFields(BindingFlags.Public | BindingFlags.Instance))
                yield return new KeyValuePair<string, object>(f.Name, f.GetValue(v));
        }
    }
}
