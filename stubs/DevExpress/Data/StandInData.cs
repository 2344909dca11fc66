// Stand-in for the DevExpress WinForms suite (not the real library): how its grids, charts and
// reports reach the rows of a DataSource/DataMember (DataSet, DataTable, DataView, BindingSource,
// lists) and the fields of a row. Written for 001_ValleVik's callers.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;

namespace DevExpress.Data
{
    internal static class StandInData
    {
        /// <summary>The list a DataSource/DataMember pair stands for, or null.</summary>
        public static IList GetList(object dataSource, string dataMember)
        {
            if (dataSource == null) return null;
            string member = dataMember ?? "";
            if (dataSource is DataSet ds)
            {
                if (member.Length == 0) return ds.Tables.Count > 0 ? ds.Tables[0].DefaultView : null;
                string table = member.Split('.')[0];
                return ds.Tables.Contains(table) ? ds.Tables[table].DefaultView : null;
            }
            if (dataSource is DataTable dt) return dt.DefaultView;
            if (dataSource is System.Windows.Forms.BindingSource bs && member.Length == 0) return bs;
            if (dataSource is IListSource ls)
            {
                var inner = ls.GetList();
                if (member.Length == 0 || ls.ContainsListCollection == false) return inner;
                return GetList(TypeDescriptor.GetProperties(inner[0]).Find(member.Split('.')[0], true)?.GetValue(inner[0]), "");
            }
            if (dataSource is IList list) return list;
            if (dataSource is IEnumerable en)
            {
                var al = new ArrayList();
                foreach (var o in en) al.Add(o);
                return al;
            }
            return new ArrayList { dataSource };
        }

        /// <summary>Last part of a "Table.Column" path.</summary>
        public static string LastPart(string path)
        {
            if (string.IsNullOrEmpty(path)) return "";
            int i = path.LastIndexOf('.');
            return i < 0 ? path : path.Substring(i + 1);
        }

        public static bool HasField(object row, string field)
        {
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(field);
            if (row is DataRow dr) return dr.Table.Columns.Contains(field);
            return row != null && TypeDescriptor.GetProperties(row).Find(field, true) != null;
        }

        /// <summary>The value of a field of a row (DataRowView, DataRow or object); null when absent.</summary>
        public static object GetValue(object row, string field)
        {
            if (row == null || string.IsNullOrEmpty(field)) return null;
            if (!HasField(row, field)) field = LastPart(field);
            if (row is DataRowView drv)
            {
                return drv.Row.Table.Columns.Contains(field) ? drv[field] : null;
            }
            if (row is DataRow dr)
            {
                if (!dr.Table.Columns.Contains(field) || dr.RowState == DataRowState.Deleted) return null;
                return dr[field];
            }
            return TypeDescriptor.GetProperties(row).Find(field, true)?.GetValue(row);
        }

        public static void SetValue(object row, string field, object value)
        {
            if (row == null || string.IsNullOrEmpty(field)) return;
            DataRow dr = row is DataRowView drv ? drv.Row : row as DataRow;
            if (dr != null)
            {
                if (!dr.Table.Columns.Contains(field)) return;
                var col = dr.Table.Columns[field];
                dr[field] = ConvertTo(value, col.DataType);
                return;
            }
            var pd = TypeDescriptor.GetProperties(row).Find(field, true);
            if (pd != null && !pd.IsReadOnly) pd.SetValue(row, ConvertTo(value, pd.PropertyType));
        }

        public static object ConvertTo(object value, Type type)
        {
            if (value == null || value is DBNull) return type.IsValueType && Nullable.GetUnderlyingType(type) == null ? DBNull.Value : null;
            var t = Nullable.GetUnderlyingType(type) ?? type;
            if (t.IsInstanceOfType(value)) return value;
            if (value is string s && s.Length == 0 && t != typeof(string)) return DBNull.Value;
            if (t.IsEnum) return Enum.ToObject(t, Convert.ToInt32(value));
            if (value is System.Windows.Forms.CheckState cs && t == typeof(bool)) return cs == System.Windows.Forms.CheckState.Checked;
            if (t == typeof(string)) return Convert.ToString(value);
            return Convert.ChangeType(value, t);
        }

        public static string FormatValue(object value, string formatString)
        {
            if (value == null || value is DBNull) return "";
            if (string.IsNullOrEmpty(formatString)) return Convert.ToString(value);
            try
            {
                if (formatString.Contains("{")) return string.Format(formatString, value);
                if (value is IFormattable f) return f.ToString(formatString, null);
            }
            catch (FormatException) { }
            return Convert.ToString(value);
        }

        public static int Compare(object a, object b)
        {
            bool na = a == null || a is DBNull, nb = b == null || b is DBNull;
            if (na || nb) return na == nb ? 0 : na ? -1 : 1;
            try { return Comparer.Default.Compare(a, b); }
            catch (ArgumentException) { return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture); }
        }
    }
}
