// Stand-in for Crystal Reports' CrystalDecisions.CrystalReports.Engine (ReportDocument and its
// formula fields), which can't be had here. No report engine: a report holds its data source and
// the texts of its formula fields, and CrystalReportViewer shows both.
using System.Collections.Generic;
using System.Data;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument
    {
        private readonly DataDefinition dataDefinition = new DataDefinition();

        // A report class declares its formula fields by name.
        public ReportDocument(params string[] formulaNames)
        {
            foreach (string name in formulaNames)
                dataDefinition.FormulaFields.Add(new FormulaFieldDefinition(name));
        }

        public DataDefinition DataDefinition { get { return dataDefinition; } }

        // The table or data set given by SetDataSource; the viewer shows its rows.
        public object DataSource { get; private set; }

        public void SetDataSource(DataTable dataTable) { DataSource = dataTable; }

        public void SetDataSource(DataSet dataSet) { DataSource = dataSet; }
    }

    public class DataDefinition
    {
        private readonly FormulaFieldDefinitions formulaFields = new FormulaFieldDefinitions();

        public FormulaFieldDefinitions FormulaFields { get { return formulaFields; } }
    }

    public class FormulaFieldDefinitions : List<FormulaFieldDefinition>
    {
        public FormulaFieldDefinition this[string name]
        {
            get
            {
                FormulaFieldDefinition field = Find(f => f.Name == name);
                if (field == null)
                    throw new KeyNotFoundException("Formula field '" + name + "' is not in the report.");
                return field;
            }
        }
    }

    public class FormulaFieldDefinition
    {
        public FormulaFieldDefinition(string name) { Name = name; Text = ""; }

        public string Name { get; private set; }

        // As a formula appears in report text: {@Name}.
        public string FormulaName { get { return "{@" + Name + "}"; } }

        public string Text { get; set; }
    }
}
