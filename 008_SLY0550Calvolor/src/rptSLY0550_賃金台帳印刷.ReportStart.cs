/*
 * Prepares a wage-ledger section report before printing. The caller passes in settings through
 * write-only properties that land in m_Local, and the connection string also goes to m_clsICF. At
 * report start, the detail section's text, pictures and item-name labels are blanked. Item names
 * are then read from M_02_ITEM and written into the numbered payment, deduction and total labels.
 * The NoData event or an empty first input table raises the NoPrintData flag.
 */
using System;
using System.Data;
using System.Drawing;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document.Section;
using GrapeCity.ActiveReports.Extensibility.Printing;
using GrapeCity.ActiveReports.Extensibility.Rendering;
using GrapeCity.ActiveReports.Data;

namespace SLY0550_Calvolor
{
	public partial class rptSLY0550_賃金台帳印刷 : SectionReport
	{
        /// <summary>
        /// The same string is handed to m_clsICF, because GetQueryDataSet in ReportStart runs its
        /// query through that object.
        /// </summary>
        public string ConnectionString { set { m_Local.strConnectionString = value; m_clsICF.ConectionString = value; } }
		//初期処理に使用している接続文字列
		public int 会社CD { set { m_Local.int会社CD = value; } }
		public int 印刷年 { set { m_Local.int印刷年 = value; } }
		public int 社員番号 { set { m_Local.int社員No = value; } }
	    public System.Data.DataSet DS { set { m_Local.ds = value; } }
        /// <summary>
        /// Read by the caller after running the report to learn whether there was anything to
        /// print.
        /// </summary>
        public bool NoPrintData { get { return m_NoPrintData; } }
		//データチェック用ステータス

        private void rptSLY0550_賃金台帳印刷_NoData(object sender, EventArgs e)
        {
            m_NoPrintData = true;
        }

        private void rptSLY0550_賃金台帳印刷_ReportStart(object sender, EventArgs e)
        {

            string strSQL = "";
            // An empty table only raises the flag, and label setup still runs afterwards.
            if (m_Local.ds.Tables[0].Rows.Count == 0)
            {
                //印刷データ無し
                m_NoPrintData = true;
            }
           
            // Controls are matched by runtime type name, so only TextBox and Picture controls are
            // cleared here and labels are left for the loops below.
            foreach (var vCtrl in Detail.Controls)
                if (vCtrl.GetType().Name == "TextBox")
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)vCtrl).Text = "";
                else if (vCtrl.GetType().Name == "Picture")
                    ((GrapeCity.ActiveReports.SectionReportModel.Picture)vCtrl).Image = null;
            // Twenty payment and twenty deduction label slots are blanked, so any slot with no
            // matching item row stays empty.
            for (int i = 1; i <= 20; i++)
            {
                ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_支給" + i.ToString()]).Text = "";
                ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_控除" + i.ToString()]).Text = "";
            }
            for (int i = 1; i <= 3; i++)
            {
                ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_合計" + i.ToString()]).Text = "";
            }
               
            strSQL = "";
            strSQL += " SELECT * FROM M_02_ITEM WHERE ";
            strSQL += "     ITEM区分 IN('SLY_K_SIKYU','SLY_K_KOUJYO','SLY_K_KEI')";
            strSQL += " AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0";
            DataSet ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp");
            int iPos;
            foreach (DataRow dr in ds.Tables[0].Rows)
            {
                // ITEMCD chooses the label slot, for example ITEMCD 5 under SLY_K_SIKYU fills
                // lbl_支給5.
                iPos = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(dr["ITEMCD"]);
                if (dr["ITEM区分"].ToString() == "SLY_K_SIKYU")
                {
                    ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_支給" + iPos.ToString()]).Text = dr["名称"].ToString();
                }
                else if (dr["ITEM区分"].ToString() == "SLY_K_KOUJYO")
                {
                    ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_控除" + iPos.ToString()]).Text = dr["名称"].ToString();
                }
                else
                {
                    // Rows of the remaining category fill a total label only for codes 1 to 3, and
                    // any other code is ignored.
                    switch (iPos)
                    {
                        case 1:
                        case 2:
                        case 3:
                            {
                                ((GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lbl_合計" + iPos.ToString()]).Text = dr["名称"].ToString();
                                break;
                            }
                    }
                }
            }
        }
    }
}
