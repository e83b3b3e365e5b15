/*
 * Sets up an ActiveReports section report: the constructor attaches the no-data and report-start
 * handlers, resets the no-data flag and creates a helper before the designer builds the layout,
 * and the Detail property keeps the Detail_Format handler attached to whichever detail section is
 * assigned.
 */
using System;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document.Section;

namespace SLY0550_Calvolor
{
    /// <summary>
    /// rptSLY0550_賃金台帳印刷 の概要の説明です。
    /// </summary>
    public partial class rptSLY0550_賃金台帳印刷 : GrapeCity.ActiveReports.SectionReport
    {
        public rptSLY0550_賃金台帳印刷()
        {
            this.NoData += new System.EventHandler(this.rptSLY0550_賃金台帳印刷_NoData);
            this.ReportStart += new System.EventHandler(this.rptSLY0550_賃金台帳印刷_ReportStart);
            // Going through the setter while _Detail is still null attaches nothing, so Format
            // handling begins only once InitializeComponent assigns a real section.
            this.Detail = null;
            m_NoPrintData = false;
            m_clsICF = new cls_PelnotraCommonFunction();
            //
            // Windows フォーム デザイナ サポートに必要です。
            //
            InitializeComponent();
        }

        private GrapeCity.ActiveReports.SectionReportModel.Detail Detail
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Detail;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Removing the handler from the old section before attaching it to the new one
                // means replacing the section never leaves Detail_Format firing twice or on a
                // discarded section.
                EventHandler ev = new EventHandler(this.Detail_Format);
                GrapeCity.ActiveReports.SectionReportModel.Detail ob = _Detail;
                if ((ob != null))
                {
                    ob.Format -= ev;
                }
                _Detail = value;
                ob = _Detail;
                if ((ob != null))
                {
                    ob.Format += ev;
                }
            }
        }
    }
}
