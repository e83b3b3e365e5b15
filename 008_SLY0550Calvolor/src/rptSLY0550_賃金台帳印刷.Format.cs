using System;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document;
using GrapeCity.ActiveReports.Document.Section;
using Microsoft.VisualBasic;

namespace SLY0550_Calvolor
{
    /// <summary>
    /// rptSLY0550 の概要の説明です。
    /// </summary>
    public partial class rptSLY0550_賃金台帳印刷 : GrapeCity.ActiveReports.SectionReport
    {
        private void Detail_Format(object sender, EventArgs e)
        {
            // Nothing is filled when there is no data to print, so the layout keeps its
            // design-time values.
            if (m_NoPrintData == false)
            {
                //印刷処理
                txt_氏名.Text = m_Local.ds.Tables[0].Rows[0]["氏名"].ToString();
                // The name and year come from the first row only. All rows are taken to belong to
                // one employee and one year.
                txt_給与年.Text = m_Local.ds.Tables[0].Rows[0]["年月"].ToString().Substring(0, 4);
                
                // Indexed by MM: 1 to 12 for monthly rows and 21 to 23 for bonus rows, so size 25
                // is needed. Slots 0, 13 to 20 and 24 are never written and stay 0.
                int[] intSikyu = new int[25];
                int[] intKojyo = new int[25];
                int[] intNenKes = new int[25];
                int[] intNenSyu = new int[25];

                double 総計;
                string[] ドキュメント名一覧;
                // Each row fills one month or bonus column. If two rows map to the same MM, the
                // later row overwrites the earlier one.
                for (int i = 0; i <= m_Local.ds.Tables[0].Rows.Count - 1; i++)
                {
                    System.Data.DataRow dr = m_Local.ds.Tables[0].Rows[i];
                    int MM = 0;
                    string strM_支給 = string.Empty;
                    string strM_控除 = string.Empty;
                    string strB_支給 = string.Empty;
                    string strB_控除 = string.Empty;
                    // A 種別 of 0 marks a monthly row. Any other value is treated as a bonus row.
                    if (Microsoft.VisualBasic.Conversion.Val(dr["種別"].ToString()) == 0)
                    {
                        //月次データの場合
                        //月を抜き取る
                        DateTime YM = Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(Microsoft.VisualBasic.Strings.Format(dr["年月"], "0000/00"));
                        // 年月 is laid out as "yyyyMM" and formatted to "yyyy/MM" so that it parses
                        // as a date. Only the month is kept.
                        MM = YM.Month;
                        //どの月のテキストボックスが使われているかを求める
                        strM_支給 = "txt_" + MM.ToString() + "月支給";
                        strM_控除 = "txt_" + MM.ToString() + "月控除";
                        strB_支給 = "txt_" + MM.ToString() + "月年調還付";
                        strB_控除 = "txt_" + MM.ToString() + "月年調徴収";
                    }//if (Microsoft.VisualBasic.Conversion.Val(dr["種別"].ToString()) == 0)//月次データ
                    else
                    {//月次データ以外
                        //どの月のテキストボックスが使われているかを求める
                        //SQL文で出力するためには「賞与〇の1」ではできないので、種別に対して20を加算した数値を格納している
                        //よって、20を減算することで月が導き出せる
                        MM = (int)Math.Round(m_clsICF.ValEx(dr["年月"].ToString().Substring(4)));
                        strM_支給 = "txt_賞与" + (MM - 20).ToString() + "支給";
                        strM_控除 = "txt_賞与" + (MM - 20).ToString() + "控除";
                        strB_支給 = "txt_賞与" + (MM - 20).ToString() + "年調還付";
                        strB_控除 = "txt_賞与" + (MM - 20).ToString() + "年調徴収";
                    }//if (Microsoft.VisualBasic.Conversion.Val(dr["種別"].ToString()) == 0)//月次データ
                    //支給データをそれぞれ格納
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "1"]).Value = dr["基本給"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "2"]).Value = dr["支給2"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "3"]).Value = dr["支給3"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "4"]).Value = dr["支給4"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "5"]).Value = dr["支給5"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "6"]).Value = dr["支給6"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "7"]).Value = dr["支給7"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "8"]).Value = dr["支給8"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "9"]).Value = dr["支給9"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "10"]).Value = dr["支給10"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "11"]).Value = dr["支給11"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "12"]).Value = dr["支給12"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "13"]).Value = dr["支給13"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "14"]).Value = dr["支給14"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "15"]).Value = dr["支給15"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "16"]).Value = dr["支給16"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "17"]).Value = dr["支給17"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "18"]).Value = dr["支給18"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "19"]).Value = dr["支給19"];
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "20"]).Value = dr["支給20"];
                    //配列に現時点での支給合計額を格納しておく
                    intSikyu[MM] = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                        Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                            dr["基本給"], dr["支給2"]), dr["支給3"]), dr["支給4"]), dr["支給5"]), dr["支給6"]), dr["支給7"]), dr["支給8"]), dr["支給9"]), dr["支給10"]),
                            dr["支給11"]), dr["支給12"]), dr["支給13"]), dr["支給14"]), dr["支給15"]), dr["支給16"]), dr["支給17"]), dr["支給18"]), dr["支給19"]), dr["支給20"]));
                    //支給の合計額も同様に格納しておく
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_支給 + "合計"]).Value = intSikyu[MM];

                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "1"]).Value = m_clsICF.ValEx(dr["健康保険"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "2"]).Value = m_clsICF.ValEx(dr["介護保険料"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "3"]).Value = m_clsICF.ValEx(dr["厚生年金"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "4"]).Value = m_clsICF.ValEx(dr["雇用保険料"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "5"]).Value = m_clsICF.ValEx(dr["社会保険合計"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "6"]).Value = m_clsICF.ValEx(dr["課税対象額"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "7"]).Value = m_clsICF.ValEx(dr["所得税"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "8"]).Value = m_clsICF.ValEx(dr["住民税"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "9"]).Value = m_clsICF.ValEx(dr["控除9"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "10"]).Value = m_clsICF.ValEx(dr["控除10"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "11"]).Value = m_clsICF.ValEx(dr["控除11"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "12"]).Value = m_clsICF.ValEx(dr["控除12"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "13"]).Value = m_clsICF.ValEx(dr["控除13"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "14"]).Value = m_clsICF.ValEx(dr["控除14"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "15"]).Value = m_clsICF.ValEx(dr["控除15"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "16"]).Value = m_clsICF.ValEx(dr["控除16"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "17"]).Value = m_clsICF.ValEx(dr["控除17"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "18"]).Value = m_clsICF.ValEx(dr["控除18"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "19"]).Value = m_clsICF.ValEx(dr["控除19"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "20"]).Value = m_clsICF.ValEx(dr["控除20"].ToString());

                    //控除の合計額も同様に計算しておく
                    intKojyo[MM] = (int)Math.Round(m_clsICF.ValEx(dr["健康保険"].ToString()) + m_clsICF.ValEx(dr["介護保険料"].ToString()));
                    // Items 5 (社会保険合計) and 6 (課税対象額) are shown but left out of the deduction
                    // total. Each partial sum is rounded to an integer before the next one is
                    // added.
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["厚生年金"].ToString()) + m_clsICF.ValEx(dr["雇用保険料"].ToString())));
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["所得税"].ToString()) + m_clsICF.ValEx(dr["住民税"].ToString()) + m_clsICF.ValEx(dr["控除9"].ToString())));
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["控除10"].ToString()) + m_clsICF.ValEx(dr["控除11"].ToString()) + m_clsICF.ValEx(dr["控除12"].ToString())));
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["控除13"].ToString()) + m_clsICF.ValEx(dr["控除14"].ToString()) + m_clsICF.ValEx(dr["控除15"].ToString())));
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["控除16"].ToString()) + m_clsICF.ValEx(dr["控除17"].ToString()) + m_clsICF.ValEx(dr["控除18"].ToString())));
                    intKojyo[MM] = (int)Math.Round(intKojyo[MM] + (m_clsICF.ValEx(dr["控除19"].ToString()) + m_clsICF.ValEx(dr["控除20"].ToString())));
                    //割り出した合計額をテキストボックスに入れる
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strM_控除 + "合計"]).Value = intKojyo[MM];
                    //年調還付のテキストボックスに格納し、MM月の年調還付額を配列に格納する
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strB_支給]).Value = m_clsICF.ValEx(dr["年調還付"].ToString());
                    // These arrays feed the net pay line below. A month or bonus with no row keeps
                    // 0.
                    intNenKes[MM] = (int)Math.Round(m_clsICF.ValEx(dr["年調還付"].ToString()));

                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls[strB_控除]).Value = m_clsICF.ValEx(dr["年調徴収"].ToString());
                    intNenSyu[MM] = (int)Math.Round(m_clsICF.ValEx(dr["年調徴収"].ToString()));
                    string strM = "";
                    // Monthly rows give MM 1 to 12 and bonus rows give 21 to 23, so MM above 12
                    // always means a bonus row here.
                    if (MM <= 12)
                    {
                        //テキストボックスの名称構成のために、月**月と結合して出力するが、
                        //賞与の場合は、賞与**月と結合する
                        //今回は月次データを扱うため、12カ月を超えていれば賞与データとなる
                        strM = MM + "月";
                    }
                    else
                    {
                        strM = "賞与" + (MM - 20);
                    }
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "出勤日数"]).Value = m_clsICF.ValEx(dr["出勤日数"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "欠勤日数"]).Value = m_clsICF.ValEx(dr["欠勤日数"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "特別休暇"]).Value = m_clsICF.ValEx(dr["特休日数"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "有給休暇"]).Value = m_clsICF.ValEx(dr["有休日数"].ToString());
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "有給残日数"]).Value = m_clsICF.ValEx(dr["有休残日数"].ToString());

                    //時間に関しては、60で割った時の商を時間、余りを分として二つのテキストボックスに出力する
                    //「""」を除くと、「0」が出力されてしまう
                    if (m_clsICF.ValEx(dr["出勤時間"].ToString()) > 0)
                    {
                        int i出勤時間 = (int)Math.Round(m_clsICF.ValEx(dr["出勤時間"].ToString()));
                        
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "出勤時間"]).Value = Strings.Format(i出勤時間, "00:00");
                    }
                    else
                    {
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "出勤時間"]).Value = "";
                    }//if (m_clsICF.ValEx(dr["出勤時間"].ToString()) >0 )==出勤時間
                    if (m_clsICF.ValEx(dr["遅早時間"].ToString()) > 0)
                    {
                        int is遅刻早退 = (int)Math.Round(m_clsICF.ValEx(dr["遅早時間"].ToString()));
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "遅刻早退"]).Value = Strings.Format(is遅刻早退, "00:00");
                    }
                    else
                    {
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "遅刻早退"]).Value = "";
                    }//if (m_clsICF.ValEx(dr["遅早時間"].ToString()) >0 )==遅刻早退
                    if (m_clsICF.ValEx(dr["時間外時間"].ToString()) > 0)
                    {
                        int i時間外時間 = (int)Math.Round(m_clsICF.ValEx(dr["時間外時間"].ToString()));
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "時間外時間"]).Value = Strings.Format(i時間外時間, "00:00");
                    }
                    else
                    {
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "時間外時間"]).Value = "";
                    }//if (m_clsICF.ValEx(dr["時間外時間"].ToString()) >0 )==時間外時間
                    if (m_clsICF.ValEx(dr["休日出勤時間"].ToString()) > 0)
                    {
                        int i休日出勤時間 = (int)Math.Round(m_clsICF.ValEx(dr["休日出勤時間"].ToString()));
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "休日出勤時間"]).Value = Strings.Format(i休日出勤時間, "00:00");
                    }
                    else
                    {
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "休日出勤時間"]).Value = "";
                    }//if (m_clsICF.ValEx(dr["休日出勤時間"].ToString()) >0 )==休日出勤時間
                    if (m_clsICF.ValEx(dr["深夜出勤時間"].ToString()) > 0)
                    {
                        int i深夜出勤時間 = (int)Math.Round(m_clsICF.ValEx(dr["深夜出勤時間"].ToString()));
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "深夜出勤時間"]).Value = Strings.Format(i深夜出勤時間, "00:00");
                    }
                    else
                    {
                        ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + strM + "深夜出勤時間"]).Value = "";
                    }    //if (m_clsICF.ValEx(dr["深夜出勤時間"].ToString()) >0 )==深夜出勤時間
                }//next i
                //　3　管理データテーブルのレコード件数分の繰り返し　・・・終了

                総計 = 0;
                // Column totals are read back from the text boxes, not from the rows. Every
                // numbered pay and deduction box for each month and bonus is included.
                for (int i = 1; i <= 20; i++)
                {
                    総計 = 0;
                    //月ごとの足し上げ
                    for (int j = 1; j <= 12; j++)
                    {
                        総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月支給" + i]).Value));
                    }
                    //賞与の足し上げ
                    for (int j = 1; j <= 3; j++)
                    {
                        総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + "支給" + i]).Value));
                    }
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_合計支給" + i]).Value = 総計;

                    総計 = 0;
                    //月ごとの足し上げ
                    for (int j = 1; j <= 12; j++)
                    {
                        総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月控除" + i]).Value));
                    }
                    //賞与の足し上げ
                    for (int j = 1; j <= 3; j++)
                    {
                        総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + "控除" + i]).Value));
                    }
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_合計控除" + i]).Value = 総計;
                }

                // Going up to 24 covers the bonus slots 21 to 23. The unused slots add 0 because
                // they are never written.
                総計 = 0;
                //月ごとの足し上げ
                for (int i = 1; i <= 24; i++)
                {
                    総計 += intSikyu[i];
                }
                txt_支給総合計.Value = 総計;

                総計 = 0;
                //月ごとの足し上げ
                for (int i = 1; i <= 24; i++)
                {
                    総計 += intKojyo[i];
                }
                txt_控除総合計.Value = 総計;

                総計 = 0;
                //月ごとの足し上げ
                for (int i = 1; i <= 12; i++)
                {
                    総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + i + "月年調還付"]).Value));
                }
                //賞与の足し上げ
                for (int i = 1; i <= 3; i++)
                {
                    総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + i + "年調還付"]).Value));
                }
                ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_合計年調還付"]).Value = 総計;

                総計 = 0;
                //月ごとの足し上げ
                for (int i = 1; i <= 12; i++)
                {
                    総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + i + "月年調徴収"]).Value));
                }
                //賞与の足し上げ
                for (int i = 1; i <= 3; i++)
                {
                    総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + i + "年調徴収"]).Value));
                }
                ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_合計年調徴収"]).Value = 総計;



                // Net pay is pay minus deductions plus the year-end refund minus the year-end
                // collection. For example, 300000 - 50000 + 2000 - 0 = 252000.
                総計 = 0;
                //月ごとの足し上げ
                for (int i = 1; i <= 12; i++)
                {
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + i + "月差引合計"]).Value = intSikyu[i] - intKojyo[i] + intNenKes[i] - intNenSyu[i];
                    総計 += intSikyu[i] - intKojyo[i] + intNenKes[i] - intNenSyu[i];
                }
                //賞与の足し上げ
                for (int i = 1; i <= 3; i++)
                {
                    ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + i + "差引合計"]).Value = intSikyu[i + 20] - intKojyo[i + 20] + intNenKes[i + 20] - intNenSyu[i + 20];
                    // Bonus values sit at index bonus number + 20, matching how MM was set for
                    // bonus rows.
                    総計 += intSikyu[i + 20] - intKojyo[i + 20] + intNenKes[i + 20] - intNenSyu[i + 20];
                }
                txt_差引総合計.Value = 総計;




                //時間が入る欄が「01234」になっているので、無理矢理「01:23:45」みたいに区切る必要がある
                ドキュメント名一覧 = new string[] { "出勤日数", "欠勤日数", "特別休暇", "有給休暇", "有給残日数", "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間" };
                // Each entry names both the per-row text boxes and the matching "総合計" box. Every
                // name must exist for months 1 to 12 and bonuses 1 to 3, or the control lookup
                // fails.
                for (int i = 0; i <= Information.UBound(ドキュメント名一覧); i++)
                {
                    総計 = 0;
                    //まず時間に関して、代表として「出勤時間」に対して式を組む
                    string テキストID = ドキュメント名一覧[i];
                    switch (テキストID)
                    {
                        case "出勤時間":
                        case "遅刻早退":
                        case "時間外時間":
                        case "深夜出勤時間":
                        case "休日出勤時間":

                            //まずは月次データについて
                            int 時;
                            int 分;
                            for (int j = 1; j <= 12; j++)
                            {
                                // A blank box means no time was recorded for that month. Skipping
                                // it avoids splitting an empty string.
                                if (((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月" + ドキュメント名一覧[i]]).Text.Length > 0)
                                {
                                    // Splits the "H:MM" text written earlier back into hours and
                                    // minutes. For example, a raw value of 125 was shown as
                                    // "01:25" and is counted here as 1*60+25 = 85 minutes.
                                    時 = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(Microsoft.VisualBasic.Strings.Split(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月" + ドキュメント名一覧[i]]).Value), ":")[0]);
                                    分 = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(Microsoft.VisualBasic.Strings.Split(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月" + ドキュメント名一覧[i]]).Value), ":")[1]);
                                    //時を分に換算して格納していく
                                    総計 += 時 * 60 + 分;
                                }//if (((GrapeCity.ActiveReports.SectionReportModel.TextBox) Detail.Controls["txt_" + j + "月" + ドキュメント名一覧[i]].Text.Length > 0)//月別にデータが入力されているかチェック
                            }//for (int j = 1; j <= 12; j++)
                             //次に賞与データについて
                            for (int j = 1; j <= 3; j++)
                            {
                                // Same blank check as the monthly loop, applied to bonus rows.
                                if (((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + ドキュメント名一覧[i]]).Text.ToString().Length > 0)
                                {
                                    時 = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(Microsoft.VisualBasic.Strings.Split(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + ドキュメント名一覧[i]]).Value), ":")[0]);
                                    分 = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(Microsoft.VisualBasic.Strings.Split(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + ドキュメント名一覧[i]]).Value), ":")[1]);
                                    //時を分に換算して格納していく
                                    総計 += 時 * 60 + 分;
                                }
                            }//next
                             //再び時と分を求める
                            時 = (int)Math.Round(System.Math.Floor(総計 / 60d));
                            // Turns the summed minutes back into hours and minutes. For example,
                            // 85 + 130 = 215 minutes gives 03:35. Hours are not capped at 24, so
                            // 1500 minutes prints as 25:00.
                            分 = (int)Math.Round(総計 % 60d);
                            ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + ドキュメント名一覧[i] + "総合計"]).Value = 時.ToString("00") + ":" + 分.ToString("00");
                            break;
                        // Day counts are plain numbers, so they are summed directly without any
                        // hour and minute split.
                        default:
                            //次はそれ以外の、加算するだけで終了なデータ
                            //まずは月次データについて

                            for (int j = 1; j <= 12; j++)
                            {
                                総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + j + "月" + ドキュメント名一覧[i]]).Value));
                            }
                            //次に賞与データについて
                            for (int j = 1; j <= 3; j++)
                            {
                                総計 = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(総計, ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_賞与" + j + ドキュメント名一覧[i]]).Value));
                            }

                            ((GrapeCity.ActiveReports.SectionReportModel.TextBox)Detail.Controls["txt_" + ドキュメント名一覧[i] + "総合計"]).Value = 総計;
                            break;
                    }//switch (テキストID)
                }//next

            }//if (m_NoPrintData == False)//印刷データあり
        }
    }
}
