Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CharBoxBorder1 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder2 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder3 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder4 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder5 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder6 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder7 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder8 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder9 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder10 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder11 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder12 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder13 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder14 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder15 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder16 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder17 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder18 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder19 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder20 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder21 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder22 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder23 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder24 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Me.GcContainer1 = New GrapeCity.Win.Containers.GcContainer()
        Me.btn_キャンセル = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.con_扶養5 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN5 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害5 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日5 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄5 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居5 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ5 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.con_扶養10 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN10 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害10 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日10 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄10 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居10 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ10 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.con_扶養9 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN9 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害9 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日9 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄9 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居9 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ9 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.con_扶養4 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN4 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害4 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日4 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄4 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居4 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ4 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.con_扶養8 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN8 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害8 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日8 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄8 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居8 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ8 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.con_扶養3 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN3 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害3 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日3 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄3 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居3 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ3 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.con_扶養7 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN7 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害7 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日7 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄7 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居7 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ7 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.con_扶養2 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN2 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害2 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日2 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄2 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居2 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ2 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.con_扶養6 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN6 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害6 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日6 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄6 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居6 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ6 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.con_扶養1 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養家族MYN1 = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_扶養家族障害1 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族生年月日1 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族続柄1 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族同居1 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族カナ1 = New System.Windows.Forms.Label()
        Me.lbl_扶養家族氏名1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GcContainer3 = New GrapeCity.Win.Containers.GcContainer()
        Me.con_配偶者 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_配偶者MYN = New GrapeCity.Win.Editors.GcCharMask(Me.components)
        Me.lbl_配偶者障害 = New System.Windows.Forms.Label()
        Me.lbl_配偶者生年月日 = New System.Windows.Forms.Label()
        Me.lbl_配偶者金額 = New System.Windows.Forms.Label()
        Me.lbl_配偶者年間 = New System.Windows.Forms.Label()
        Me.lbl_配偶者同居 = New System.Windows.Forms.Label()
        Me.lbl_配偶者カナ = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_配偶者氏名 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GcContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.con_扶養5.SuspendLayout()
        CType(Me.txt_扶養家族MYN5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養10.SuspendLayout()
        CType(Me.txt_扶養家族MYN10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養9.SuspendLayout()
        CType(Me.txt_扶養家族MYN9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養4.SuspendLayout()
        CType(Me.txt_扶養家族MYN4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養8.SuspendLayout()
        CType(Me.txt_扶養家族MYN8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養3.SuspendLayout()
        CType(Me.txt_扶養家族MYN3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養7.SuspendLayout()
        CType(Me.txt_扶養家族MYN7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養2.SuspendLayout()
        CType(Me.txt_扶養家族MYN2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養6.SuspendLayout()
        CType(Me.txt_扶養家族MYN6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_扶養1.SuspendLayout()
        CType(Me.txt_扶養家族MYN1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_配偶者.SuspendLayout()
        CType(Me.txt_配偶者MYN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcContainer1
        '
        Me.GcContainer1.Controls.Add(Me.btn_キャンセル)
        Me.GcContainer1.Controls.Add(Me.btn_登録)
        Me.GcContainer1.Controls.Add(Me.TableLayoutPanel1)
        Me.GcContainer1.Controls.Add(Me.Label3)
        Me.GcContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcContainer1.Location = New System.Drawing.Point(0, 0)
        Me.GcContainer1.Name = "GcContainer1"
        Me.GcContainer1.Size = New System.Drawing.Size(984, 661)
        Me.GcContainer1.TabIndex = 0
        '
        'btn_キャンセル
        '
        Me.btn_キャンセル.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_キャンセル.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_キャンセル.Location = New System.Drawing.Point(807, 607)
        Me.btn_キャンセル.Name = "btn_キャンセル"
        Me.btn_キャンセル.Size = New System.Drawing.Size(171, 50)
        Me.btn_キャンセル.TabIndex = 1
        Me.btn_キャンセル.Text = "キャンセル"
        Me.btn_キャンセル.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        Me.btn_登録.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_登録.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_登録.Location = New System.Drawing.Point(630, 607)
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.Size = New System.Drawing.Size(171, 50)
        Me.btn_登録.TabIndex = 0
        Me.btn_登録.Text = "登録"
        Me.btn_登録.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養10, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養9, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養8, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養7, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.con_扶養1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GcContainer3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.con_配偶者, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(977, 564)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'con_扶養5
        '
        Me.con_扶養5.Controls.Add(Me.txt_扶養家族MYN5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族障害5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族生年月日5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族続柄5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族同居5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族カナ5)
        Me.con_扶養5.Controls.Add(Me.lbl_扶養家族氏名5)
        Me.con_扶養5.Controls.Add(Me.Label11)
        Me.con_扶養5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養5.Location = New System.Drawing.Point(3, 468)
        Me.con_扶養5.Name = "con_扶養5"
        Me.con_扶養5.Size = New System.Drawing.Size(482, 93)
        Me.con_扶養5.TabIndex = 5
        '
        'txt_扶養家族MYN5
        '
        Me.txt_扶養家族MYN5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養5.SetCaptionFormat(Me.txt_扶養家族MYN5, New GrapeCity.Win.Containers.CaptionFormat(65, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.txt_扶養家族MYN5, "マイナンバー")
        CharBoxBorder1.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder5.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder5.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder5.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder5.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder6.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder6.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder6.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder6.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder7.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder7.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder7.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder7.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder8.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder8.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder8.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder8.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder9.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder9.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder9.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder9.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder10.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder10.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder10.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder10.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder11.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder11.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder11.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder11.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder12.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder12.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder12.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder12.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        Me.txt_扶養家族MYN5.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder1, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder2, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder3, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder4, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder5, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder6, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder7, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder8, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder9, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder10, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder11, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder12, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN5.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN5.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN5.Name = "txt_扶養家族MYN5"
        Me.txt_扶養家族MYN5.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN5.TabIndex = 0
        '
        'lbl_扶養家族障害5
        '
        Me.lbl_扶養家族障害5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族障害5, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.lbl_扶養家族障害5, "障害")
        Me.lbl_扶養家族障害5.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害5.Name = "lbl_扶養家族障害5"
        Me.lbl_扶養家族障害5.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害5.TabIndex = 9
        Me.lbl_扶養家族障害5.Text = "Label1"
        Me.lbl_扶養家族障害5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日5
        '
        Me.lbl_扶養家族生年月日5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族生年月日5, New GrapeCity.Win.Containers.CaptionFormat(55, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.lbl_扶養家族生年月日5, "生年月日")
        Me.lbl_扶養家族生年月日5.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日5.Name = "lbl_扶養家族生年月日5"
        Me.lbl_扶養家族生年月日5.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日5.TabIndex = 8
        Me.lbl_扶養家族生年月日5.Text = "Label1"
        Me.lbl_扶養家族生年月日5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄5
        '
        Me.lbl_扶養家族続柄5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族続柄5, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.lbl_扶養家族続柄5.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄5.Name = "lbl_扶養家族続柄5"
        Me.lbl_扶養家族続柄5.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄5.TabIndex = 7
        Me.lbl_扶養家族続柄5.Text = "Label1"
        Me.lbl_扶養家族続柄5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居5
        '
        Me.lbl_扶養家族同居5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族同居5, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.lbl_扶養家族同居5, "同居")
        Me.lbl_扶養家族同居5.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居5.Name = "lbl_扶養家族同居5"
        Me.lbl_扶養家族同居5.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居5.TabIndex = 6
        Me.lbl_扶養家族同居5.Text = "Label1"
        Me.lbl_扶養家族同居5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ5
        '
        Me.lbl_扶養家族カナ5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族カナ5, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.lbl_扶養家族カナ5, "カナ")
        Me.lbl_扶養家族カナ5.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ5.Name = "lbl_扶養家族カナ5"
        Me.lbl_扶養家族カナ5.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ5.TabIndex = 5
        Me.lbl_扶養家族カナ5.Text = "Label1"
        Me.lbl_扶養家族カナ5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名5
        '
        Me.lbl_扶養家族氏名5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養5.SetCaptionFormat(Me.lbl_扶養家族氏名5, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養5.SetCaptionText(Me.lbl_扶養家族氏名5, "氏名")
        Me.lbl_扶養家族氏名5.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名5.Name = "lbl_扶養家族氏名5"
        Me.lbl_扶養家族氏名5.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名5.TabIndex = 4
        Me.lbl_扶養家族氏名5.Text = "Label1"
        Me.lbl_扶養家族氏名5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "扶養家族⑤"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_扶養10
        '
        Me.con_扶養10.Controls.Add(Me.txt_扶養家族MYN10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族障害10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族生年月日10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族続柄10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族同居10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族カナ10)
        Me.con_扶養10.Controls.Add(Me.lbl_扶養家族氏名10)
        Me.con_扶養10.Controls.Add(Me.Label12)
        Me.con_扶養10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養10.Location = New System.Drawing.Point(491, 468)
        Me.con_扶養10.Name = "con_扶養10"
        Me.con_扶養10.Size = New System.Drawing.Size(483, 93)
        Me.con_扶養10.TabIndex = 10
        '
        'txt_扶養家族MYN10
        '
        Me.txt_扶養家族MYN10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養10.SetCaptionFormat(Me.txt_扶養家族MYN10, New GrapeCity.Win.Containers.CaptionFormat(65, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.txt_扶養家族MYN10, "マイナンバー")
        CharBoxBorder13.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder13.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder13.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder13.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder14.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder14.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder14.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder14.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder15.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder15.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder15.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder15.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder16.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder16.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder16.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder16.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder17.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder17.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder17.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder17.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder18.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder18.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder18.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder18.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder19.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder19.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder19.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder19.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder20.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder20.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder20.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder20.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder21.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder21.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder21.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder21.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder22.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder22.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder22.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder22.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder23.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder23.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder23.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder23.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder24.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder24.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder24.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder24.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        Me.txt_扶養家族MYN10.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder13, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder14, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder15, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder16, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder17, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder18, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder19, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder20, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder21, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder22, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder23, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Editors.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder24, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN10.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN10.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN10.Name = "txt_扶養家族MYN10"
        Me.txt_扶養家族MYN10.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN10.TabIndex = 0
        '
        'lbl_扶養家族障害10
        '
        Me.lbl_扶養家族障害10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族障害10, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.lbl_扶養家族障害10, "障害")
        Me.lbl_扶養家族障害10.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害10.Name = "lbl_扶養家族障害10"
        Me.lbl_扶養家族障害10.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害10.TabIndex = 9
        Me.lbl_扶養家族障害10.Text = "Label1"
        Me.lbl_扶養家族障害10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日10
        '
        Me.lbl_扶養家族生年月日10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族生年月日10, New GrapeCity.Win.Containers.CaptionFormat(55, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.lbl_扶養家族生年月日10, "生年月日")
        Me.lbl_扶養家族生年月日10.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日10.Name = "lbl_扶養家族生年月日10"
        Me.lbl_扶養家族生年月日10.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日10.TabIndex = 8
        Me.lbl_扶養家族生年月日10.Text = "Label1"
        Me.lbl_扶養家族生年月日10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄10
        '
        Me.lbl_扶養家族続柄10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族続柄10, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.lbl_扶養家族続柄10.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄10.Name = "lbl_扶養家族続柄10"
        Me.lbl_扶養家族続柄10.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄10.TabIndex = 7
        Me.lbl_扶養家族続柄10.Text = "Label1"
        Me.lbl_扶養家族続柄10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居10
        '
        Me.lbl_扶養家族同居10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族同居10, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.lbl_扶養家族同居10, "同居")
        Me.lbl_扶養家族同居10.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居10.Name = "lbl_扶養家族同居10"
        Me.lbl_扶養家族同居10.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居10.TabIndex = 6
        Me.lbl_扶養家族同居10.Text = "Label1"
        Me.lbl_扶養家族同居10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ10
        '
        Me.lbl_扶養家族カナ10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族カナ10, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.lbl_扶養家族カナ10, "カナ")
        Me.lbl_扶養家族カナ10.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ10.Name = "lbl_扶養家族カナ10"
        Me.lbl_扶養家族カナ10.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ10.TabIndex = 5
        Me.lbl_扶養家族カナ10.Text = "Label1"
        Me.lbl_扶養家族カナ10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名10
        '
        Me.lbl_扶養家族氏名10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養10.SetCaptionFormat(Me.lbl_扶養家族氏名10, New GrapeCity.Win.Containers.CaptionFormat(40, CType(0, GrapeCity.Win.Containers.CaptionPosition), System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.con_扶養10.SetCaptionText(Me.lbl_扶養家族氏名10, "氏名")
        Me.lbl_扶養家族氏名10.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名10.Name = "lbl_扶養家族氏名10"
        Me.lbl_扶養家族氏名10.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名10.TabIndex = 4
        Me.lbl_扶養家族氏名10.Text = "Label1"
        Me.lbl_扶養家族氏名10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 22)
        Me.Label12.TabIndex = 3
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
