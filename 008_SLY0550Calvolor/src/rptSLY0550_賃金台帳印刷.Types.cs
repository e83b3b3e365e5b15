/*
 * Declares, inside the report class, a pay-type enum and a private struct that groups a connection
 * string, company code, print year, employee number and a DataSet.
 */
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document.Section;
using System.Data;
using System.Windows.Forms;
using GrapeCity.ActiveReports.SectionReportModel;

namespace SLY0550_Calvolor
{
    /// <summary>
    /// 賃金台帳出力
    /// </summary>
    public partial class rptSLY0550_賃金台帳印刷 : GrapeCity.ActiveReports.SectionReport
    {
        #region Fields
        public enum EN_給与種別
        {
            en給与 = 0,
            /// <summary>
            /// Takes the implicit value 1, following en給与 = 0.
            /// </summary>
            en賞与,
        }
        private struct STRUCT_LOCAL
        {
            public string strConnectionString;
            public int int会社CD;
            public int int印刷年;
            public int int社員No;

            public DataSet ds;
        }

        #endregion

    }
}
