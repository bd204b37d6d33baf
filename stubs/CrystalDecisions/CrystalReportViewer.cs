// Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer, which can't
// be had here. It renders no report layout: it lists the report's formula fields with their texts
// and shows the rows of the report's data source in a grid.
using System.Data;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : Control
    {
        private readonly TextBox formulas = new TextBox();
        private readonly DataGridView rows = new DataGridView();
        private object reportSource;

        public CrystalReportViewer()
        {
            formulas.Multiline = true;
            formulas.ReadOnly = true;
            formulas.ScrollBars = ScrollBars.Vertical;
            formulas.Dock = DockStyle.Top;
            formulas.Height = 120;
            rows.ReadOnly = true;
            rows.AllowUserToAddRows = false;
            rows.Dock = DockStyle.Fill;
            Controls.Add(rows);
            Controls.Add(formulas);
        }

        public object ReportSource
        {
            get { return reportSource; }
            set { reportSource = value; RefreshReport(); }
        }

        public int ActiveViewIndex { get; set; }
        public bool DisplayGroupTree { get; set; }
        public bool DisplayToolbar { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowGotoPageButton { get; set; }
        public bool ShowGroupTreeButton { get; set; }
        public bool ShowPageNavigateButtons { get; set; }
        public bool ShowTextSearchButton { get; set; }

        public void RefreshReport()
        {
            ReportDocument report = reportSource as ReportDocument;
            formulas.Lines = new string[0];
            rows.DataSource = null;
            if (report == null)
                return;
            var lines = new System.Collections.Generic.List<string>();
            foreach (FormulaFieldDefinition field in report.DataDefinition.FormulaFields)
            {
                // A quoted formula is a string literal: its value is the text inside the quotes.
                string text = field.Text;
                if (text.Length >= 2 && text.StartsWith("\"") && text.EndsWith("\""))
                    text = text.Substring(1, text.Length - 2);
                lines.Add(field.Name + ": " + text);
            }
            formulas.Lines = lines.ToArray();
            // Of a data set, the first table that holds rows.
            DataTable table = report.DataSource as DataTable;
            DataSet dataSet = report.DataSource as DataSet;
            if (dataSet != null)
                foreach (DataTable t in dataSet.Tables)
                    if (table == null || table.Rows.Count == 0)
                        table = t;
            rows.DataSource = table;
        }
    }
}
