' A partial WinForms form that declares its controls with WithEvents and exposes properties for
' the caller to set. Every property keeps its value in the shared m_Local object, which the other
' parts of the class read. ConectionString also passes the value to the m_clsICF and m_clsCMP
' helpers. Setting 給与種別 changes the layout: it hides either Grp_給与 or Grp_賞与 and puts one of two
' m_Local.strMSG texts into lbl_Message. Because that setter reads m_Local.strMSG and uses both
' group boxes, those must already exist when it is called.
Partial Public Class frmSLY0101_給与種別選択
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_年 As System.Windows.Forms.Button
    Friend WithEvents Container1 As GrapeCity.Win.Containers.GcContainer
    ''' <summary>
    ''' Besides being hidden by the 給与種別 setter, this group's Top and Height are copied onto Grp_賞与,
    ''' so moving or resizing it also moves where Grp_賞与 appears.
    ''' </summary>
    Friend WithEvents Grp_給与 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' There are sixteen opt_種別 radio buttons, numbered 1 to 16. They are declared out of numeric
    ''' order, so find a button by its number, not by its position in this list.
    ''' </summary>
    Friend WithEvents opt_種別2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別7 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別11 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別6 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別9 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別12 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別5 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別8 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別4 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別3 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_選択 As System.Windows.Forms.Button
    Friend WithEvents opt_種別13 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別16 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別15 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別14 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The 給与種別 setter fills this label from m_Local.strMSG, using index 0 for en給与 and index 1 for
    ''' every other value.
    ''' </summary>
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    ''' <summary>
    ''' There are sixteen dte_支払日 date controls and sixteen txt_タイトル edit controls, numbered 1 to 16
    ''' like the opt_種別 buttons and also declared out of order.
    ''' </summary>
    Friend WithEvents dte_支払日1 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日9 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日7 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日5 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日4 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日3 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日2 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dte_支払日6 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日12 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日11 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日10 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日8 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日16 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日15 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日14 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日13 As GrapeCity.Win.Input.Interop.Date
    ''' <summary>
    ''' dte_集計開始, dte_集計終了 and lbl_間 have only twelve members each, numbered 1 to 12, not sixteen.
    ''' </summary>
    Friend WithEvents dte_集計開始8 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始11 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了8 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始10 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了9 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始9 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了10 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始2 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始3 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始4 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始5 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了2 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了3 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了4 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了5 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了6 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了7 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始6 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始7 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了1 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始1 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_タイトル2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル3 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル4 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル11 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル1 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル15 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル13 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents dte_集計終了12 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了11 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始12 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents lbl_間12 As System.Windows.Forms.Label
    Friend WithEvents lbl_間11 As System.Windows.Forms.Label
    Friend WithEvents lbl_間8 As System.Windows.Forms.Label
    Friend WithEvents lbl_間10 As System.Windows.Forms.Label
    Friend WithEvents lbl_間5 As System.Windows.Forms.Label
    Friend WithEvents lbl_間7 As System.Windows.Forms.Label
    Friend WithEvents lbl_間4 As System.Windows.Forms.Label
    Friend WithEvents lbl_間9 As System.Windows.Forms.Label
    Friend WithEvents lbl_間3 As System.Windows.Forms.Label
    Friend WithEvents lbl_間2 As System.Windows.Forms.Label
    Friend WithEvents lbl_間6 As System.Windows.Forms.Label
    Friend WithEvents lbl_間1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Grp_賞与 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is write-only, so the value can be read back only through m_Local.int会社CD. Nothing is
    ''' checked, so any Integer, including zero or a negative number, is stored as it is.
    ''' </summary>
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    ''' <summary>
    ''' One value goes to three places: m_Local, m_clsICF and m_clsCMP. m_clsICF spells its property
    ''' ConectionString and m_clsCMP spells it ConnectionString. Renaming either one means changing
    ''' that target as well.
    ''' </summary>
    Public WriteOnly Property ConectionString As String
        Set(value As String)

            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            m_clsCMP.ConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' 給与年 and 給与月 only pass values to and from m_Local. There is no range check, so a month of 0
    ''' or 13 is stored without complaint.
    ''' </summary>
    Public Property 給与年 As Integer

        Get
            Return m_Local.int給与年
        End Get
        Set(value As Integer)
            m_Local.int給与年 = value
        End Set
    End Property

    Public Property 給与月 As Integer

        Get
            Return m_Local.int給与月
        End Get
        Set(value As Integer)
            m_Local.int給与月 = value
        End Set
    End Property

    Public Property 給与種別 As EN_給与種別

        Get
            Return m_Local.int給与種別
        End Get
        Set(value As EN_給与種別)
            m_Local.int給与種別 = value

            ' Only en給与 takes this branch. Any other enum value goes to the Else branch and gets
            ' the 賞与 layout.
            If value = EN_給与種別.en給与 Then
                Me.Grp_賞与.Visible = False
                lbl_Message.Text = m_Local.strMSG(0)
            Else
                ' The 給与 group is hidden, and the 賞与 group takes over its Top and Height so that
                ' it fills the same space. Neither branch sets Visible to True. A later set with
                ' the other value therefore hides the second group too and does not bring back the
                ' first.
                Me.Grp_給与.Visible = False
                Me.Grp_賞与.Top = Grp_給与.Top
                Me.Grp_賞与.Height = Grp_給与.Height
                lbl_Message.Text = m_Local.strMSG(1)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The date is held as an Integer, not a Date. Its format is whatever the caller and the code
    ''' that reads m_Local.int支払日付 agree on, and this setter does no conversion or check.
    ''' </summary>
    Public Property 支払日付 As Integer

        Get
            Return m_Local.int支払日付
        End Get
        Set(value As Integer)
            m_Local.int支払日付 = value
        End Set
    End Property

    ''' <summary>
    ''' Like 支払日付, this is an Integer passed straight through to m_Local.int支払期間開始 with no check
    ''' against any other date.
    ''' </summary>
    Public Property 支払期間開始 As Integer

        Get
            Return m_Local.int支払期間開始
        End Get
        Set(value As Integer)
            m_Local.int支払期間開始 = value
        End Set
    End Property

End Class
