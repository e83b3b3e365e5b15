Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        '
        'txt_6月支給5
        '
        Me.txt_6月支給5.Height = 0.1338583!
        Me.txt_6月支給5.Left = 4.169293!
        Me.txt_6月支給5.Name = "txt_6月支給5"
        Me.txt_6月支給5.Top = 0.9762716!
        Me.txt_6月支給5.Width = 0.5905512!
        '
        'txt_6月支給10
        '
        Me.txt_6月支給10.Height = 0.1338583!
        Me.txt_6月支給10.Left = 4.169293!
        Me.txt_6月支給10.Name = "txt_6月支給10"
        Me.txt_6月支給10.Top = 1.645564!
        Me.txt_6月支給10.Width = 0.5905512!
        '
        'txt_6月支給4
        '
        Me.txt_6月支給4.Height = 0.1338583!
        Me.txt_6月支給4.Left = 4.169293!
        Me.txt_6月支給4.Name = "txt_6月支給4"
        Me.txt_6月支給4.Top = 0.8424134!
        Me.txt_6月支給4.Width = 0.5905512!
        '
        'txt_6月支給3
        '
        Me.txt_6月支給3.Height = 0.1338583!
        Me.txt_6月支給3.Left = 4.169293!
        Me.txt_6月支給3.Name = "txt_6月支給3"
        Me.txt_6月支給3.Top = 0.7085551!
        Me.txt_6月支給3.Width = 0.5905512!
        '
        'txt_6月支給2
        '
        Me.txt_6月支給2.Height = 0.1338583!
        Me.txt_6月支給2.Left = 4.169293!
        Me.txt_6月支給2.Name = "txt_6月支給2"
        Me.txt_6月支給2.Top = 0.5746969!
        Me.txt_6月支給2.Width = 0.5905512!
        '
        'txt_7月支給11
        '
        Me.txt_7月支給11.Height = 0.1338583!
        Me.txt_7月支給11.Left = 4.803151!
        Me.txt_7月支給11.Name = "txt_7月支給11"
        Me.txt_7月支給11.Top = 1.779422!
        Me.txt_7月支給11.Width = 0.5905512!
        '
        'txt_7月支給12
        '
        Me.txt_7月支給12.Height = 0.1338583!
        Me.txt_7月支給12.Left = 4.803151!
        Me.txt_7月支給12.Name = "txt_7月支給12"
        Me.txt_7月支給12.Top = 1.91328!
        Me.txt_7月支給12.Width = 0.5905512!
        '
        'txt_7月支給13
        '
        Me.txt_7月支給13.Height = 0.1338583!
        Me.txt_7月支給13.Left = 4.803151!
        Me.txt_7月支給13.Name = "txt_7月支給13"
        Me.txt_7月支給13.Top = 2.047137!
        Me.txt_7月支給13.Width = 0.5905512!
        '
        'txt_7月支給14
        '
        Me.txt_7月支給14.Height = 0.1338583!
        Me.txt_7月支給14.Left = 4.803151!
        Me.txt_7月支給14.Name = "txt_7月支給14"
        Me.txt_7月支給14.Top = 2.180996!
        Me.txt_7月支給14.Width = 0.5905512!
        '
        'txt_7月控除13
        '
        Me.txt_7月控除13.Height = 0.1338583!
        Me.txt_7月控除13.Left = 4.803151!
        Me.txt_7月控除13.Name = "txt_7月控除13"
        Me.txt_7月控除13.Top = 4.992019!
        Me.txt_7月控除13.Width = 0.5905512!
        '
        'txt_7月支給20
        '
        Me.txt_7月支給20.Height = 0.1338583!
        Me.txt_7月支給20.Left = 4.803151!
        Me.txt_7月支給20.Name = "txt_7月支給20"
        Me.txt_7月支給20.Top = 2.984146!
        Me.txt_7月支給20.Width = 0.5905512!
        '
        'txt_7月支給合計
        '
        Me.txt_7月支給合計.Height = 0.1338583!
        Me.txt_7月支給合計.Left = 4.803151!
        Me.txt_7月支給合計.Name = "txt_7月支給合計"
        Me.txt_7月支給合計.Top = 3.251862!
        Me.txt_7月支給合計.Width = 0.5905512!
        '
        'txt_7月控除2
        '
        Me.txt_7月控除2.Height = 0.1338583!
        Me.txt_7月控除2.Left = 4.803151!
        Me.txt_7月控除2.Name = "txt_7月控除2"
        Me.txt_7月控除2.Top = 3.519578!
        Me.txt_7月控除2.Width = 0.5905512!
        '
        'txt_7月控除4
        '
        Me.txt_7月控除4.Height = 0.1338583!
        Me.txt_7月控除4.Left = 4.803151!
        Me.txt_7月控除4.Name = "txt_7月控除4"
        Me.txt_7月控除4.Top = 3.787294!
        Me.txt_7月控除4.Width = 0.5905512!
        '
        'txt_7月控除12
        '
        Me.txt_7月控除12.Height = 0.1338583!
        Me.txt_7月控除12.Left = 4.803151!
        Me.txt_7月控除12.Name = "txt_7月控除12"
        Me.txt_7月控除12.Top = 4.85816!
        Me.txt_7月控除12.Width = 0.5905512!
        '
        'txt_7月支給15
        '
        Me.txt_7月支給15.Height = 0.1338583!
        Me.txt_7月支給15.Left = 4.803151!
        Me.txt_7月支給15.Name = "txt_7月支給15"
        Me.txt_7月支給15.Top = 2.314855!
        Me.txt_7月支給15.Width = 0.5905512!
        '
        'txt_7月支給16
        '
        Me.txt_7月支給16.Height = 0.1338583!
        Me.txt_7月支給16.Left = 4.803151!
        Me.txt_7月支給16.Name = "txt_7月支給16"
        Me.txt_7月支給16.Top = 2.448713!
        Me.txt_7月支給16.Width = 0.5905512!
        '
        'txt_7月支給17
        '
        Me.txt_7月支給17.Height = 0.1338583!
        Me.txt_7月支給17.Left = 4.803151!
        Me.txt_7月支給17.Name = "txt_7月支給17"
        Me.txt_7月支給17.Top = 2.582571!
        Me.txt_7月支給17.Width = 0.5905512!
        '
        'txt_7月支給18
        '
        Me.txt_7月支給18.Height = 0.1338583!
        Me.txt_7月支給18.Left = 4.803151!
        Me.txt_7月支給18.Name = "txt_7月支給18"
        Me.txt_7月支給18.Top = 2.716429!
        Me.txt_7月支給18.Width = 0.5905512!
        '
        'txt_7月控除15
        '
        Me.txt_7月控除15.Height = 0.1338583!
        Me.txt_7月控除15.Left = 4.803151!
        Me.txt_7月控除15.Name = "txt_7月控除15"
        Me.txt_7月控除15.Top = 5.259735!
        Me.txt_7月控除15.Width = 0.5905512!
        '
        'txt_7月支給19
        '
        Me.txt_7月支給19.Height = 0.1338583!
        Me.txt_7月支給19.Left = 4.803151!
        Me.txt_7月支給19.Name = "txt_7月支給19"
        Me.txt_7月支給19.Top = 2.850287!
        Me.txt_7月支給19.Width = 0.5905512!
        '
        'txt_7月控除3
        '
        Me.txt_7月控除3.Height = 0.1338583!
        Me.txt_7月控除3.Left = 4.803151!
        Me.txt_7月控除3.Name = "txt_7月控除3"
        Me.txt_7月控除3.Top = 3.653436!
        Me.txt_7月控除3.Width = 0.5905512!
        '
        'txt_7月控除5
        '
        Me.txt_7月控除5.Height = 0.1338583!
        Me.txt_7月控除5.Left = 4.803151!
        Me.txt_7月控除5.Name = "txt_7月控除5"
        Me.txt_7月控除5.Top = 3.921153!
        Me.txt_7月控除5.Width = 0.5905512!
        '
        'txt_7月控除14
        '
        Me.txt_7月控除14.Height = 0.1338583!
        Me.txt_7月控除14.Left = 4.803151!
        Me.txt_7月控除14.Name = "txt_7月控除14"
        Me.txt_7月控除14.Top = 5.125877!
        Me.txt_7月控除14.Width = 0.5905512!
        '
        'txt_7月控除18
        '
        Me.txt_7月控除18.Height = 0.1338583!
        Me.txt_7月控除18.Left = 4.803151!
        Me.txt_7月控除18.Name = "txt_7月控除18"
        Me.txt_7月控除18.Top = 5.66131!
        Me.txt_7月控除18.Width = 0.5905512!
        '
        'txt_7月控除1
        '
        Me.txt_7月控除1.Height = 0.1338583!
        Me.txt_7月控除1.Left = 4.803151!
        Me.txt_7月控除1.Name = "txt_7月控除1"
        Me.txt_7月控除1.Top = 3.38572!
        Me.txt_7月控除1.Width = 0.5905512!
        '
        'txt_7月控除7
        '
        Me.txt_7月控除7.Height = 0.1338583!
        Me.txt_7月控除7.Left = 4.803151!
        Me.txt_7月控除7.Name = "txt_7月控除7"
        Me.txt_7月控除7.Top = 4.188869!
        Me.txt_7月控除7.Width = 0.5905512!
        '
        'txt_7月控除8
        '
        Me.txt_7月控除8.Height = 0.1338583!
        Me.txt_7月控除8.Left = 4.803151!
        Me.txt_7月控除8.Name = "txt_7月控除8"
        Me.txt_7月控除8.Top = 4.322728!
        Me.txt_7月控除8.Width = 0.5905512!
        '
        'txt_7月控除17
        '
        Me.txt_7月控除17.Height = 0.1338583!
        Me.txt_7月控除17.Left = 4.803151!
        Me.txt_7月控除17.Name = "txt_7月控除17"
        Me.txt_7月控除17.Top = 5.527452!
        Me.txt_7月控除17.Width = 0.5905512!
        '
        'txt_7月控除6
        '
        Me.txt_7月控除6.Height = 0.1338583!
        Me.txt_7月控除6.Left = 4.803151!
        Me.txt_7月控除6.Name = "txt_7月控除6"
        Me.txt_7月控除6.Top = 4.055011!
        Me.txt_7月控除6.Width = 0.5905512!
        '
        'txt_7月控除9
        '
        Me.txt_7月控除9.Height = 0.1338583!
        Me.txt_7月控除9.Left = 4.803151!
        Me.txt_7月控除9.Name = "txt_7月控除9"
        Me.txt_7月控除9.Top = 4.456586!
        Me.txt_7月控除9.Width = 0.5905512!
        '
        'txt_7月控除10
        '
        Me.txt_7月控除10.Height = 0.1338583!
        Me.txt_7月控除10.Left = 4.803151!
        Me.txt_7月控除10.Name = "txt_7月控除10"
        Me.txt_7月控除10.Top = 4.590444!
        Me.txt_7月控除10.Width = 0.5905512!
        '
        'txt_7月控除11
        '
        Me.txt_7月控除11.Height = 0.1338583!
        Me.txt_7月控除11.Left = 4.803151!
        Me.txt_7月控除11.Name = "txt_7月控除11"
        Me.txt_7月控除11.Top = 4.724302!
        Me.txt_7月控除11.Width = 0.5905512!
        '
        'txt_7月控除16
        '
        Me.txt_7月控除16.Height = 0.1338583!
        Me.txt_7月控除16.Left = 4.803151!
        Me.txt_7月控除16.Name = "txt_7月控除16"
        Me.txt_7月控除16.Top = 5.393593!
        Me.txt_7月控除16.Width = 0.5905512!
        '
        'txt_7月控除19
        '
        Me.txt_7月控除19.Height = 0.1338583!
        Me.txt_7月控除19.Left = 4.803151!
        Me.txt_7月控除19.Name = "txt_7月控除19"
        Me.txt_7月控除19.Top = 5.795168!
        Me.txt_7月控除19.Width = 0.5905512!
        '
        'txt_7月控除20
        '
        Me.txt_7月控除20.Height = 0.1338583!
        Me.txt_7月控除20.Left = 4.803151!
        Me.txt_7月控除20.Name = "txt_7月控除20"
        Me.txt_7月控除20.Top = 5.929026!
        Me.txt_7月控除20.Width = 0.5905512!
        '
        'txt_7月控除合計
        '
        Me.txt_7月控除合計.Height = 0.1338583!
        Me.txt_7月控除合計.Left = 4.803151!
        Me.txt_7月控除合計.Name = "txt_7月控除合計"
        Me.txt_7月控除合計.Top = 6.062884!
        Me.txt_7月控除合計.Width = 0.5905512!
        '
        'txt_7月差引合計
        '
        Me.txt_7月差引合計.Height = 0.1338583!
        Me.txt_7月差引合計.Left = 4.803151!
        Me.txt_7月差引合計.Name = "txt_7月差引合計"
        Me.txt_7月差引合計.Top = 6.464459!
        Me.txt_7月差引合計.Width = 0.5905512!
        '
        'txt_7月支給1
        '
        Me.txt_7月支給1.Height = 0.1338583!
        Me.txt_7月支給1.Left = 4.803151!
        Me.txt_7月支給1.Name = "txt_7月支給1"
        Me.txt_7月支給1.Top = 0.4408386!
        Me.txt_7月支給1.Width = 0.5905512!
        '
        'txt_7月支給9
        '
        Me.txt_7月支給9.Height = 0.1338583!
        Me.txt_7月支給9.Left = 4.803151!
        Me.txt_7月支給9.Name = "txt_7月支給9"
        Me.txt_7月支給9.Top = 1.511705!
        Me.txt_7月支給9.Width = 0.5905512!
        '
        'txt_7月支給8
        '
        Me.txt_7月支給8.Height = 0.1338583!
        Me.txt_7月支給8.Left = 4.803151!
        Me.txt_7月支給8.Name = "txt_7月支給8"
        Me.txt_7月支給8.Top = 1.377847!
        Me.txt_7月支給8.Width = 0.5905512!
        '
        'txt_7月支給7
        '
        Me.txt_7月支給7.Height = 0.1338583!
        Me.txt_7月支給7.Left = 4.803151!
        Me.txt_7月支給7.Name = "txt_7月支給7"
        Me.txt_7月支給7.Top = 1.243989!
        Me.txt_7月支給7.Width = 0.5905512!
        '
        'txt_7月支給6
        '
        Me.txt_7月支給6.Height = 0.1338583!
        Me.txt_7月支給6.Left = 4.803151!
        Me.txt_7月支給6.Name = "txt_7月支給6"
        Me.txt_7月支給6.Top = 1.11013!
        Me.txt_7月支給6.Width = 0.5905512!
        '
        'txt_7月支給5
        '
        Me.txt_7月支給5.Height = 0.1338583!
        Me.txt_7月支給5.Left = 4.803151!
        Me.txt_7月支給5.Name = "txt_7月支給5"
        Me.txt_7月支給5.Top = 0.9762716!
        Me.txt_7月支給5.Width = 0.5905512!
        '
        'txt_7月支給10
        '
        Me.txt_7月支給10.Height = 0.1338583!
        Me.txt_7月支給10.Left = 4.803151!
        Me.txt_7月支給10.Name = "txt_7月支給10"
        Me.txt_7月支給10.Top = 1.645564!
        Me.txt_7月支給10.Width = 0.5905512!
        '
        'txt_7月支給4
        '
        Me.txt_7月支給4.Height = 0.1338583!
        Me.txt_7月支給4.Left = 4.803151!
        Me.txt_7月支給4.Name = "txt_7月支給4"
        Me.txt_7月支給4.Top = 0.8424134!
        Me.txt_7月支給4.Width = 0.5905512!
        '
        'txt_7月支給3
        '
        Me.txt_7月支給3.Height = 0.1338583!
        Me.txt_7月支給3.Left = 4.803151!
        Me.txt_7月支給3.Name = "txt_7月支給3"
        Me.txt_7月支給3.Top = 0.7085551!
        Me.txt_7月支給3.Width = 0.5905512!
        '
        'txt_7月支給2
        '
        Me.txt_7月支給2.Height = 0.1338583!
        Me.txt_7月支給2.Left = 4.803151!
        Me.txt_7月支給2.Name = "txt_7月支給2"
        Me.txt_7月支給2.Top = 0.5746969!
        Me.txt_7月支給2.Width = 0.5905512!
        '
        'txt_8月支給11
        '
        Me.txt_8月支給11.Height = 0.1338583!
        Me.txt_8月支給11.Left = 5.437009!
        Me.txt_8月支給11.Name = "txt_8月支給11"
        Me.txt_8月支給11.Top = 1.779422!
        Me.txt_8月支給11.Width = 0.5905512!
        '
        'txt_8月支給12
        '
        Me.txt_8月支給12.Height = 0.1338583!
        Me.txt_8月支給12.Left = 5.437009!
        Me.txt_8月支給12.Name = "txt_8月支給12"
        Me.txt_8月支給12.Top = 1.91328!
        Me.txt_8月支給12.Width = 0.5905512!
        '
        'txt_8月支給13
        '
        Me.txt_8月支給13.Height = 0.1338583!
        Me.txt_8月支給13.Left = 5.437009!
        Me.txt_8月支給13.Name = "txt_8月支給13"
        Me.txt_8月支給13.Top = 2.047137!
        Me.txt_8月支給13.Width = 0.5905512!
        '
        'txt_8月支給14
        '
        Me.txt_8月支給14.Height = 0.1338583!
        Me.txt_8月支給14.Left = 5.437009!
        Me.txt_8月支給14.Name = "txt_8月支給14"
        Me.txt_8月支給14.Top = 2.180996!
        Me.txt_8月支給14.Width = 0.5905512!
        '
        'txt_8月控除13
        '
        Me.txt_8月控除13.Height = 0.1338583!
        Me.txt_8月控除13.Left = 5.437009!
        Me.txt_8月控除13.Name = "txt_8月控除13"
        Me.txt_8月控除13.Top = 4.992019!
        Me.txt_8月控除13.Width = 0.5905512!
        '
        'txt_8月支給20
        '
        Me.txt_8月支給20.Height = 0.1338583!
        Me.txt_8月支給20.Left = 5.437009!
        Me.txt_8月支給20.Name = "txt_8月支給20"
        Me.txt_8月支給20.Top = 2.984146!
        Me.txt_8月支給20.Width = 0.5905512!
        '
        'txt_8月支給合計
        '
        Me.txt_8月支給合計.Height = 0.1338583!
        Me.txt_8月支給合計.Left = 5.437009!
        Me.txt_8月支給合計.Name = "txt_8月支給合計"
        Me.txt_8月支給合計.Top = 3.251862!
        Me.txt_8月支給合計.Width = 0.5905512!
        '
        'txt_8月控除2
        '
        Me.txt_8月控除2.Height = 0.1338583!
        Me.txt_8月控除2.Left = 5.437009!
        Me.txt_8月控除2.Name = "txt_8月控除2"
        Me.txt_8月控除2.Top = 3.519578!
        Me.txt_8月控除2.Width = 0.5905512!
        '
        'txt_8月控除4
        '
        Me.txt_8月控除4.Height = 0.1338583!
        Me.txt_8月控除4.Left = 5.437009!
        Me.txt_8月控除4.Name = "txt_8月控除4"
        Me.txt_8月控除4.Top = 3.787294!
        Me.txt_8月控除4.Width = 0.5905512!
        '
        'txt_8月控除12
        '
        Me.txt_8月控除12.Height = 0.1338583!
        Me.txt_8月控除12.Left = 5.437009!
        Me.txt_8月控除12.Name = "txt_8月控除12"
        Me.txt_8月控除12.Top = 4.85816!
        Me.txt_8月控除12.Width = 0.5905512!
        '
        'txt_8月支給15
        '
        Me.txt_8月支給15.Height = 0.1338583!
        Me.txt_8月支給15.Left = 5.437009!
        Me.txt_8月支給15.Name = "txt_8月支給15"
        Me.txt_8月支給15.Top = 2.314855!
        Me.txt_8月支給15.Width = 0.5905512!
        '
        'txt_8月支給16
        '
        Me.txt_8月支給16.Height = 0.1338583!
        Me.txt_8月支給16.Left = 5.437009!
        Me.txt_8月支給16.Name = "txt_8月支給16"
        Me.txt_8月支給16.Top = 2.448713!
        Me.txt_8月支給16.Width = 0.5905512!
        '
        'txt_8月支給17
        '
        Me.txt_8月支給17.Height = 0.1338583!
        Me.txt_8月支給17.Left = 5.437009!
        Me.txt_8月支給17.Name = "txt_8月支給17"
        Me.txt_8月支給17.Top = 2.582571!
        Me.txt_8月支給17.Width = 0.5905512!
        '
        'txt_8月支給18
        '
        Me.txt_8月支給18.Height = 0.1338583!
        Me.txt_8月支給18.Left = 5.437009!
        Me.txt_8月支給18.Name = "txt_8月支給18"
        Me.txt_8月支給18.Top = 2.716429!
        Me.txt_8月支給18.Width = 0.5905512!
        '
        'txt_8月控除15
        '
        Me.txt_8月控除15.Height = 0.1338583!
        Me.txt_8月控除15.Left = 5.437009!
        Me.txt_8月控除15.Name = "txt_8月控除15"
        Me.txt_8月控除15.Top = 5.259735!
        Me.txt_8月控除15.Width = 0.5905512!
        '
        'txt_8月支給19
        '
        Me.txt_8月支給19.Height = 0.1338583!
        Me.txt_8月支給19.Left = 5.437009!
        Me.txt_8月支給19.Name = "txt_8月支給19"
        Me.txt_8月支給19.Top = 2.850287!
        Me.txt_8月支給19.Width = 0.5905512!
        '
        'txt_8月控除3
        '
        Me.txt_8月控除3.Height = 0.1338583!
        Me.txt_8月控除3.Left = 5.437009!
        Me.txt_8月控除3.Name = "txt_8月控除3"
        Me.txt_8月控除3.Top = 3.653436!
        Me.txt_8月控除3.Width = 0.5905512!
        '
        'txt_8月控除5
        '
        Me.txt_8月控除5.Height = 0.1338583!
        Me.txt_8月控除5.Left = 5.437009!
        Me.txt_8月控除5.Name = "txt_8月控除5"
        Me.txt_8月控除5.Top = 3.921153!
        Me.txt_8月控除5.Width = 0.5905512!
        '
        'txt_8月控除14
        '
        Me.txt_8月控除14.Height = 0.1338583!
        Me.txt_8月控除14.Left = 5.437009!
        Me.txt_8月控除14.Name = "txt_8月控除14"
        Me.txt_8月控除14.Top = 5.125877!
        Me.txt_8月控除14.Width = 0.5905512!
        '
        'txt_8月控除18
        '
        Me.txt_8月控除18.Height = 0.1338583!
        Me.txt_8月控除18.Left = 5.437009!
        Me.txt_8月控除18.Name = "txt_8月控除18"
        Me.txt_8月控除18.Top = 5.66131!
        Me.txt_8月控除18.Width = 0.5905512!
        '
        'txt_8月控除1
        '
        Me.txt_8月控除1.Height = 0.1338583!
        Me.txt_8月控除1.Left = 5.437009!
        Me.txt_8月控除1.Name = "txt_8月控除1"
        Me.txt_8月控除1.Top = 3.38572!
        Me.txt_8月控除1.Width = 0.5905512!
        '
        'txt_8月控除7
        '
        Me.txt_8月控除7.Height = 0.1338583!
        Me.txt_8月控除7.Left = 5.437009!
        Me.txt_8月控除7.Name = "txt_8月控除7"
        Me.txt_8月控除7.Top = 4.188869!
        Me.txt_8月控除7.Width = 0.5905512!
        '
        'txt_8月控除8
        '
        Me.txt_8月控除8.Height = 0.1338583!
        Me.txt_8月控除8.Left = 5.437009!
        Me.txt_8月控除8.Name = "txt_8月控除8"
        Me.txt_8月控除8.Top = 4.322728!
        Me.txt_8月控除8.Width = 0.5905512!
        '
        'txt_8月控除17
        '
        Me.txt_8月控除17.Height = 0.1338583!
        Me.txt_8月控除17.Left = 5.437009!
        Me.txt_8月控除17.Name = "txt_8月控除17"
        Me.txt_8月控除17.Top = 5.527452!
        Me.txt_8月控除17.Width = 0.5905512!
        '
        'txt_8月控除6
        '
        Me.txt_8月控除6.Height = 0.1338583!
        Me.txt_8月控除6.Left = 5.437009!
        Me.txt_8月控除6.Name = "txt_8月控除6"
        Me.txt_8月控除6.Top = 4.055011!
        Me.txt_8月控除6.Width = 0.5905512!
        '
        'txt_8月控除9
        '
        Me.txt_8月控除9.Height = 0.1338583!
        Me.txt_8月控除9.Left = 5.437009!
        Me.txt_8月控除9.Name = "txt_8月控除9"
        Me.txt_8月控除9.Top = 4.456586!
        Me.txt_8月控除9.Width = 0.5905512!
        '
        'txt_8月控除10
        '
        Me.txt_8月控除10.Height = 0.1338583!
        Me.txt_8月控除10.Left = 5.437009!
        Me.txt_8月控除10.Name = "txt_8月控除10"
        Me.txt_8月控除10.Top = 4.590444!
        Me.txt_8月控除10.Width = 0.5905512!
        '
        'txt_8月控除11
        '
        Me.txt_8月控除11.Height = 0.1338583!
        Me.txt_8月控除11.Left = 5.437009!
        Me.txt_8月控除11.Name = "txt_8月控除11"
        Me.txt_8月控除11.Top = 4.724302!
        Me.txt_8月控除11.Width = 0.5905512!
        '
        'txt_8月控除16
        '
        Me.txt_8月控除16.Height = 0.1338583!
        Me.txt_8月控除16.Left = 5.437009!
        Me.txt_8月控除16.Name = "txt_8月控除16"
        Me.txt_8月控除16.Top = 5.393593!
        Me.txt_8月控除16.Width = 0.5905512!
        '
        'txt_8月控除19
        '
        Me.txt_8月控除19.Height = 0.1338583!
        Me.txt_8月控除19.Left = 5.437009!
        Me.txt_8月控除19.Name = "txt_8月控除19"
        Me.txt_8月控除19.Top = 5.795168!
        Me.txt_8月控除19.Width = 0.5905512!
        '
        'txt_8月控除20
        '
        Me.txt_8月控除20.Height = 0.1338583!
        Me.txt_8月控除20.Left = 5.437009!
        Me.txt_8月控除20.Name = "txt_8月控除20"
        Me.txt_8月控除20.Top = 5.929026!
        Me.txt_8月控除20.Width = 0.5905512!
        '
        'txt_8月控除合計
        '
        Me.txt_8月控除合計.Height = 0.1338583!
        Me.txt_8月控除合計.Left = 5.437009!
        Me.txt_8月控除合計.Name = "txt_8月控除合計"
        Me.txt_8月控除合計.Top = 6.062884!
        Me.txt_8月控除合計.Width = 0.5905512!
        '
        'txt_8月差引合計
        '
        Me.txt_8月差引合計.Height = 0.1338583!
        Me.txt_8月差引合計.Left = 5.437009!
        Me.txt_8月差引合計.Name = "txt_8月差引合計"
        Me.txt_8月差引合計.Top = 6.464459!
        Me.txt_8月差引合計.Width = 0.5905512!
        '
        'txt_8月支給1
        '
        Me.txt_8月支給1.Height = 0.1338583!
        Me.txt_8月支給1.Left = 5.437009!
        Me.txt_8月支給1.Name = "txt_8月支給1"
        Me.txt_8月支給1.Top = 0.4408386!
        Me.txt_8月支給1.Width = 0.5905512!
        '
        'txt_8月支給9
        '
        Me.txt_8月支給9.Height = 0.1338583!
        Me.txt_8月支給9.Left = 5.437009!
        Me.txt_8月支給9.Name = "txt_8月支給9"
        Me.txt_8月支給9.Top = 1.511705!
        Me.txt_8月支給9.Width = 0.5905512!
        '
        'txt_8月支給8
        '
        Me.txt_8月支給8.Height = 0.1338583!
        Me.txt_8月支給8.Left = 5.437009!
        Me.txt_8月支給8.Name = "txt_8月支給8"
        Me.txt_8月支給8.Top = 1.377847!
        Me.txt_8月支給8.Width = 0.5905512!
        '
        'txt_8月支給7
        '
        Me.txt_8月支給7.Height = 0.1338583!
        Me.txt_8月支給7.Left = 5.437009!
        Me.txt_8月支給7.Name = "txt_8月支給7"
        Me.txt_8月支給7.Top = 1.243989!
        Me.txt_8月支給7.Width = 0.5905512!
        '
        'txt_8月支給6
        '
        Me.txt_8月支給6.Height = 0.1338583!
        Me.txt_8月支給6.Left = 5.437009!
        Me.txt_8月支給6.Name = "txt_8月支給6"
        Me.txt_8月支給6.Top = 1.11013!
        Me.txt_8月支給6.Width = 0.5905512!
        '
        'txt_8月支給5
        '
        Me.txt_8月支給5.Height = 0.1338583!
        Me.txt_8月支給5.Left = 5.437009!
        Me.txt_8月支給5.Name = "txt_8月支給5"
        Me.txt_8月支給5.Top = 0.9762716!
        Me.txt_8月支給5.Width = 0.5905512!
        '
        'txt_8月支給10
        '
        Me.txt_8月支給10.Height = 0.1338583!
        Me.txt_8月支給10.Left = 5.437009!
        Me.txt_8月支給10.Name = "txt_8月支給10"
        Me.txt_8月支給10.Top = 1.645564!
        Me.txt_8月支給10.Width = 0.5905512!
        '
        'txt_8月支給4
        '
        Me.txt_8月支給4.Height = 0.1338583!
        Me.txt_8月支給4.Left = 5.437009!
        Me.txt_8月支給4.Name = "txt_8月支給4"
        Me.txt_8月支給4.Top = 0.8424134!
        Me.txt_8月支給4.Width = 0.5905512!
        '
        'txt_8月支給3
        '
        Me.txt_8月支給3.Height = 0.1338583!
        Me.txt_8月支給3.Left = 5.437009!
        Me.txt_8月支給3.Name = "txt_8月支給3"
        Me.txt_8月支給3.Top = 0.7085551!
        Me.txt_8月支給3.Width = 0.5905512!
        '
        'txt_8月支給2
        '
        Me.txt_8月支給2.Height = 0.1338583!
        Me.txt_8月支給2.Left = 5.437009!
        Me.txt_8月支給2.Name = "txt_8月支給2"
        Me.txt_8月支給2.Top = 0.5746969!
        Me.txt_8月支給2.Width = 0.5905512!
        '
        'txt_9月支給11
        '
        Me.txt_9月支給11.Height = 0.1338583!
        Me.txt_9月支給11.Left = 6.070868!
        Me.txt_9月支給11.Name = "txt_9月支給11"
        Me.txt_9月支給11.Top = 1.779422!
        Me.txt_9月支給11.Width = 0.5905512!
        '
        'txt_9月支給12
        '
        Me.txt_9月支給12.Height = 0.1338583!
        Me.txt_9月支給12.Left = 6.070868!
        Me.txt_9月支給12.Name = "txt_9月支給12"
        Me.txt_9月支給12.Top = 1.91328!
        Me.txt_9月支給12.Width = 0.5905512!
        '
        'txt_9月支給13
        '
        Me.txt_9月支給13.Height = 0.1338583!
        Me.txt_9月支給13.Left = 6.070868!
        Me.txt_9月支給13.Name = "txt_9月支給13"
        Me.txt_9月支給13.Top = 2.047137!
        Me.txt_9月支給13.Width = 0.5905512!
        '
        'txt_9月支給14
        '
        Me.txt_9月支給14.Height = 0.1338583!
        Me.txt_9月支給14.Left = 6.070868!
        Me.txt_9月支給14.Name = "txt_9月支給14"
        Me.txt_9月支給14.Top = 2.180996!
        Me.txt_9月支給14.Width = 0.5905512!
        '
        'txt_9月控除13
        '
        Me.txt_9月控除13.Height = 0.1338583!
        Me.txt_9月控除13.Left = 6.070868!
        Me.txt_9月控除13.Name = "txt_9月控除13"
        Me.txt_9月控除13.Top = 4.992019!
        Me.txt_9月控除13.Width = 0.5905512!
        '
        'txt_9月支給20
        '
        Me.txt_9月支給20.Height = 0.1338583!
        Me.txt_9月支給20.Left = 6.070868!
        Me.txt_9月支給20.Name = "txt_9月支給20"
        Me.txt_9月支給20.Top = 2.984146!
        Me.txt_9月支給20.Width = 0.5905512!
        '
        'txt_9月支給合計
        '
        Me.txt_9月支給合計.Height = 0.1338583!
        Me.txt_9月支給合計.Left = 6.070868!
        Me.txt_9月支給合計.Name = "txt_9月支給合計"
        Me.txt_9月支給合計.Top = 3.251862!
        Me.txt_9月支給合計.Width = 0.5905512!
        '
        'txt_9月控除2
        '
        Me.txt_9月控除2.Height = 0.1338583!
        Me.txt_9月控除2.Left = 6.070868!
        Me.txt_9月控除2.Name = "txt_9月控除2"
        Me.txt_9月控除2.Top = 3.519578!
        Me.txt_9月控除2.Width = 0.5905512!
        '
        'txt_9月控除4
        '
        Me.txt_9月控除4.Height = 0.1338583!
        Me.txt_9月控除4.Left = 6.070868!
        Me.txt_9月控除4.Name = "txt_9月控除4"
        Me.txt_9月控除4.Top = 3.787294!
        Me.txt_9月控除4.Width = 0.5905512!
        '
        'txt_9月控除12
        '
        Me.txt_9月控除12.Height = 0.1338583!
        Me.txt_9月控除12.Left = 6.070868!
        Me.txt_9月控除12.Name = "txt_9月控除12"
        Me.txt_9月控除12.Top = 4.85816!
        Me.txt_9月控除12.Width = 0.5905512!
        '
        'txt_9月支給15
        '
        Me.txt_9月支給15.Height = 0.1338583!
        Me.txt_9月支給15.Left = 6.070868!
        Me.txt_9月支給15.Name = "txt_9月支給15"
        Me.txt_9月支給15.Top = 2.314855!
        Me.txt_9月支給15.Width = 0.5905512!
        '
        'txt_9月支給16
        '
        Me.txt_9月支給16.Height = 0.1338583!
        Me.txt_9月支給16.Left = 6.070868!
        Me.txt_9月支給16.Name = "txt_9月支給16"
        Me.txt_9月支給16.Top = 2.448713!
        Me.txt_9月支給16.Width = 0.5905512!
        '
        'txt_9月支給17
        '
        Me.txt_9月支給17.Height = 0.1338583!
        Me.txt_9月支給17.Left = 6.070868!
        Me.txt_9月支給17.Name = "txt_9月支給17"
        Me.txt_9月支給17.Top = 2.582571!
        Me.txt_9月支給17.Width = 0.5905512!
        '
        'txt_9月支給18
        '
        Me.txt_9月支給18.Height = 0.1338583!
        Me.txt_9月支給18.Left = 6.070868!
        Me.txt_9月支給18.Name = "txt_9月支給18"
        Me.txt_9月支給18.Top = 2.716429!
        Me.txt_9月支給18.Width = 0.5905512!
        '
        'txt_9月控除15
        '
        Me.txt_9月控除15.Height = 0.1338583!
        Me.txt_9月控除15.Left = 6.070868!
        Me.txt_9月控除15.Name = "txt_9月控除15"
        Me.txt_9月控除15.Top = 5.259735!
        Me.txt_9月控除15.Width = 0.5905512!
        '
        'txt_9月支給19
        '
        Me.txt_9月支給19.Height = 0.1338583!
        Me.txt_9月支給19.Left = 6.070868!
        Me.txt_9月支給19.Name = "txt_9月支給19"
        Me.txt_9月支給19.Top = 2.850287!
        Me.txt_9月支給19.Width = 0.5905512!
        '
        'txt_9月控除3
        '
        Me.txt_9月控除3.Height = 0.1338583!
        Me.txt_9月控除3.Left = 6.070868!
        Me.txt_9月控除3.Name = "txt_9月控除3"
        Me.txt_9月控除3.Top = 3.653436!
        Me.txt_9月控除3.Width = 0.5905512!
        '
        'txt_9月控除5
        '
        Me.txt_9月控除5.Height = 0.1338583!
        Me.txt_9月控除5.Left = 6.070868!
        Me.txt_9月控除5.Name = "txt_9月控除5"
        Me.txt_9月控除5.Top = 3.921153!
        Me.txt_9月控除5.Width = 0.5905512!
        '
        'txt_9月控除14
        '
        Me.txt_9月控除14.Height = 0.1338583!
        Me.txt_9月控除14.Left = 6.070868!
        Me.txt_9月控除14.Name = "txt_9月控除14"
        Me.txt_9月控除14.Top = 5.125877!
        Me.txt_9月控除14.Width = 0.5905512!
        '
        'txt_9月控除18
        '
        Me.txt_9月控除18.Height = 0.1338583!
        Me.txt_9月控除18.Left = 6.070868!
        Me.txt_9月控除18.Name = "txt_9月控除18"
        Me.txt_9月控除18.Top = 5.66131!
        Me.txt_9月控除18.Width = 0.5905512!
        '
        'txt_9月控除1
        '
        Me.txt_9月控除1.Height = 0.1338583!
        Me.txt_9月控除1.Left = 6.070868!
        Me.txt_9月控除1.Name = "txt_9月控除1"
        Me.txt_9月控除1.Top = 3.38572!
        Me.txt_9月控除1.Width = 0.5905512!
        '
        'txt_9月控除7
        '
        Me.txt_9月控除7.Height = 0.1338583!
        Me.txt_9月控除7.Left = 6.070868!
        Me.txt_9月控除7.Name = "txt_9月控除7"
        Me.txt_9月控除7.Top = 4.188869!
        Me.txt_9月控除7.Width = 0.5905512!
        '
        'txt_9月控除8
        '
        Me.txt_9月控除8.Height = 0.1338583!
        Me.txt_9月控除8.Left = 6.070868!
        Me.txt_9月控除8.Name = "txt_9月控除8"
        Me.txt_9月控除8.Top = 4.322728!
        Me.txt_9月控除8.Width = 0.5905512!
        '
        'txt_9月控除17
        '
        Me.txt_9月控除17.Height = 0.1338583!
        Me.txt_9月控除17.Left = 6.070868!
        Me.txt_9月控除17.Name = "txt_9月控除17"
        Me.txt_9月控除17.Top = 5.527452!
        Me.txt_9月控除17.Width = 0.5905512!
        '
        'txt_9月控除6
        '
        Me.txt_9月控除6.Height = 0.1338583!
        Me.txt_9月控除6.Left = 6.070868!
        Me.txt_9月控除6.Name = "txt_9月控除6"
        Me.txt_9月控除6.Top = 4.055011!
        Me.txt_9月控除6.Width = 0.5905512!
        '
        'txt_9月控除9
        '
        Me.txt_9月控除9.Height = 0.1338583!
        Me.txt_9月控除9.Left = 6.070868!
        Me.txt_9月控除9.Name = "txt_9月控除9"
        Me.txt_9月控除9.Top = 4.456586!
        Me.txt_9月控除9.Width = 0.5905512!
        '
        'txt_9月控除10
        '
        Me.txt_9月控除10.Height = 0.1338583!
        Me.txt_9月控除10.Left = 6.070868!
        Me.txt_9月控除10.Name = "txt_9月控除10"
        Me.txt_9月控除10.Top = 4.590444!
        Me.txt_9月控除10.Width = 0.5905512!
        '
        'txt_9月控除11
        '
        Me.txt_9月控除11.Height = 0.1338583!
        Me.txt_9月控除11.Left = 6.070868!
        Me.txt_9月控除11.Name = "txt_9月控除11"
        Me.txt_9月控除11.Top = 4.724302!
        Me.txt_9月控除11.Width = 0.5905512!
        '
        'txt_9月控除16
        '
        Me.txt_9月控除16.Height = 0.1338583!
        Me.txt_9月控除16.Left = 6.070868!
        Me.txt_9月控除16.Name = "txt_9月控除16"
        Me.txt_9月控除16.Top = 5.393593!
        Me.txt_9月控除16.Width = 0.5905512!
        '
        'txt_9月控除19
        '
        Me.txt_9月控除19.Height = 0.1338583!
        Me.txt_9月控除19.Left = 6.070868!
        Me.txt_9月控除19.Name = "txt_9月控除19"
        Me.txt_9月控除19.Top = 5.795168!
        Me.txt_9月控除19.Width = 0.5905512!
        '
        'txt_9月控除20
        '
        Me.txt_9月控除20.Height = 0.1338583!
        Me.txt_9月控除20.Left = 6.070868!
        Me.txt_9月控除20.Name = "txt_9月控除20"
        Me.txt_9月控除20.Top = 5.929026!
        Me.txt_9月控除20.Width = 0.5905512!
        '
        'txt_9月控除合計
        '
        Me.txt_9月控除合計.Height = 0.1338583!
        Me.txt_9月控除合計.Left = 6.070868!
        Me.txt_9月控除合計.Name = "txt_9月控除合計"
        Me.txt_9月控除合計.Top = 6.062884!
        Me.txt_9月控除合計.Width = 0.5905512!
        '
        'txt_9月差引合計
        '
        Me.txt_9月差引合計.Height = 0.1338583!
        Me.txt_9月差引合計.Left = 6.070868!
        Me.txt_9月差引合計.Name = "txt_9月差引合計"
        Me.txt_9月差引合計.Top = 6.464459!
        Me.txt_9月差引合計.Width = 0.5905512!
        '
        'txt_9月支給1
        '
        Me.txt_9月支給1.Height = 0.1338583!
        Me.txt_9月支給1.Left = 6.070868!
        Me.txt_9月支給1.Name = "txt_9月支給1"
        Me.txt_9月支給1.Top = 0.4408386!
        Me.txt_9月支給1.Width = 0.5905512!
        '
        'txt_9月支給9
        '
        Me.txt_9月支給9.Height = 0.1338583!
        Me.txt_9月支給9.Left = 6.070868!
        Me.txt_9月支給9.Name = "txt_9月支給9"
        Me.txt_9月支給9.Top = 1.511705!
        Me.txt_9月支給9.Width = 0.5905512!
        '
        'txt_9月支給8
        '
        Me.txt_9月支給8.Height = 0.1338583!
        Me.txt_9月支給8.Left = 6.070868!
        Me.txt_9月支給8.Name = "txt_9月支給8"
        Me.txt_9月支給8.Top = 1.377847!
        Me.txt_9月支給8.Width = 0.5905512!
        '
        'txt_9月支給7
        '
        Me.txt_9月支給7.Height = 0.1338583!
        Me.txt_9月支給7.Left = 6.070868!
        Me.txt_9月支給7.Name = "txt_9月支給7"
        Me.txt_9月支給7.Top = 1.243989!
        Me.txt_9月支給7.Width = 0.5905512!
        '
        'txt_9月支給6
        '
        Me.txt_9月支給6.Height = 0.1338583!
        Me.txt_9月支給6.Left = 6.070868!
        Me.txt_9月支給6.Name = "txt_9月支給6"
        Me.txt_9月支給6.Top = 1.11013!
        Me.txt_9月支給6.Width = 0.5905512!
        '
        'txt_9月支給5
        '
        Me.txt_9月支給5.Height = 0.1338583!
        Me.txt_9月支給5.Left = 6.070868!
        Me.txt_9月支給5.Name = "txt_9月支給5"
        Me.txt_9月支給5.Top = 0.9762716!
        Me.txt_9月支給5.Width = 0.5905512!
        '
        'txt_9月支給10
        '
        Me.txt_9月支給10.Height = 0.1338583!
        Me.txt_9月支給10.Left = 6.070868!
        Me.txt_9月支給10.Name = "txt_9月支給10"
        Me.txt_9月支給10.Top = 1.645564!
        Me.txt_9月支給10.Width = 0.5905512!
        '
        'txt_9月支給4
        '
        Me.txt_9月支給4.Height = 0.1338583!
        Me.txt_9月支給4.Left = 6.070868!
        Me.txt_9月支給4.Name = "txt_9月支給4"
        Me.txt_9月支給4.Top = 0.8424134!
        Me.txt_9月支給4.Width = 0.5905512!
        '
        'txt_9月支給3
        '
        Me.txt_9月支給3.Height = 0.1338583!
        Me.txt_9月支給3.Left = 6.070868!
        Me.txt_9月支給3.Name = "txt_9月支給3"
        Me.txt_9月支給3.Top = 0.7085551!
        Me.txt_9月支給3.Width = 0.5905512!
        '
        'txt_9月支給2
        '
        Me.txt_9月支給2.Height = 0.1338583!
        Me.txt_9月支給2.Left = 6.070868!
        Me.txt_9月支給2.Name = "txt_9月支給2"
        Me.txt_9月支給2.Top = 0.5746969!
        Me.txt_9月支給2.Width = 0.5905512!
        '
        'txt_10月支給11
        '
        Me.txt_10月支給11.Height = 0.1338583!
        Me.txt_10月支給11.Left = 6.704726!
        Me.txt_10月支給11.Name = "txt_10月支給11"
        Me.txt_10月支給11.Top = 1.779422!
        Me.txt_10月支給11.Width = 0.5905512!
        '
        'txt_10月支給12
        '
        Me.txt_10月支給12.Height = 0.1338583!
        Me.txt_10月支給12.Left = 6.704726!
        Me.txt_10月支給12.Name = "txt_10月支給12"
        Me.txt_10月支給12.Top = 1.91328!
        Me.txt_10月支給12.Width = 0.5905512!
        '
        'txt_10月支給13
        '
        Me.txt_10月支給13.Height = 0.1338583!
        Me.txt_10月支給13.Left = 6.704726!
        Me.txt_10月支給13.Name = "txt_10月支給13"
        Me.txt_10月支給13.Top = 2.047137!
        Me.txt_10月支給13.Width = 0.5905512!
        '
        'txt_10月支給14
        '
        Me.txt_10月支給14.Height = 0.1338583!
        Me.txt_10月支給14.Left = 6.704726!
        Me.txt_10月支給14.Name = "txt_10月支給14"
        Me.txt_10月支給14.Top = 2.180996!
        Me.txt_10月支給14.Width = 0.5905512!
        '
        'txt_10月控除13
        '
        Me.txt_10月控除13.Height = 0.1338583!
        Me.txt_10月控除13.Left = 6.704726!
        Me.txt_10月控除13.Name = "txt_10月控除13"
        Me.txt_10月控除13.Top = 4.992019!
        Me.txt_10月控除13.Width = 0.5905512!
        '
        'txt_10月支給20
        '
        Me.txt_10月支給20.Height = 0.1338583!
        Me.txt_10月支給20.Left = 6.704726!
        Me.txt_10月支給20.Name = "txt_10月支給20"
        Me.txt_10月支給20.Top = 2.984146!
        Me.txt_10月支給20.Width = 0.5905512!
        '
        'txt_10月支給合計
        '
        Me.txt_10月支給合計.Height = 0.1338583!
        Me.txt_10月支給合計.Left = 6.704726!
        Me.txt_10月支給合計.Name = "txt_10月支給合計"
        Me.txt_10月支給合計.Top = 3.251862!
        Me.txt_10月支給合計.Width = 0.5905512!
        '
        'txt_10月控除2
        '
        Me.txt_10月控除2.Height = 0.1338583!
        Me.txt_10月控除2.Left = 6.704726!
        Me.txt_10月控除2.Name = "txt_10月控除2"
        Me.txt_10月控除2.Top = 3.519578!
        Me.txt_10月控除2.Width = 0.5905512!
        '
        'txt_10月控除4
        '
        Me.txt_10月控除4.Height = 0.1338583!
        Me.txt_10月控除4.Left = 6.704726!
        Me.txt_10月控除4.Name = "txt_10月控除4"
        Me.txt_10月控除4.Top = 3.787294!
        Me.txt_10月控除4.Width = 0.5905512!
        '
        'txt_1月深夜出勤時間
        '
        Me.txt_1月深夜出勤時間.Height = 0.1338583!
        Me.txt_1月深夜出勤時間.Left = 1.0001!
        Me.txt_1月深夜出勤時間.Name = "txt_1月深夜出勤時間"
        Me.txt_1月深夜出勤時間.Top = 7.535325!
        Me.txt_1月深夜出勤時間.Width = 0.5905512!
        '
        'txt_2月深夜出勤時間
        '
        Me.txt_2月深夜出勤時間.Height = 0.1338583!
        Me.txt_2月深夜出勤時間.Left = 1.63386!
        Me.txt_2月深夜出勤時間.Name = "txt_2月深夜出勤時間"
        Me.txt_2月深夜出勤時間.Top = 7.535325!
        Me.txt_2月深夜出勤時間.Width = 0.5905512!
        '
        'txt_3月深夜出勤時間
        '
        Me.txt_3月深夜出勤時間.Height = 0.1338583!
        Me.txt_3月深夜出勤時間.Left = 2.267718!
        Me.txt_3月深夜出勤時間.Name = "txt_3月深夜出勤時間"
        Me.txt_3月深夜出勤時間.Top = 7.535325!
        Me.txt_3月深夜出勤時間.Width = 0.5905512!
        '
        'txt_4月深夜出勤時間
        '
        Me.txt_4月深夜出勤時間.Height = 0.1338583!
        Me.txt_4月深夜出勤時間.Left = 2.901577!
        Me.txt_4月深夜出勤時間.Name = "txt_4月深夜出勤時間"
        Me.txt_4月深夜出勤時間.Top = 7.535325!
        Me.txt_4月深夜出勤時間.Width = 0.5905512!
        '
        'txt_5月深夜出勤時間
        '
        Me.txt_5月深夜出勤時間.Height = 0.1338583!
        Me.txt_5月深夜出勤時間.Left = 3.535435!
        Me.txt_5月深夜出勤時間.Name = "txt_5月深夜出勤時間"
        Me.txt_5月深夜出勤時間.Top = 7.535325!
        Me.txt_5月深夜出勤時間.Width = 0.5905512!
        '
        'txt_6月深夜出勤時間
        '
        Me.txt_6月深夜出勤時間.Height = 0.1338583!
        Me.txt_6月深夜出勤時間.Left = 4.169293!
        Me.txt_6月深夜出勤時間.Name = "txt_6月深夜出勤時間"
        Me.txt_6月深夜出勤時間.Top = 7.535325!
        Me.txt_6月深夜出勤時間.Width = 0.5905512!
        '
        'txt_7月深夜出勤時間
        '
        Me.txt_7月深夜出勤時間.Height = 0.1338583!
        Me.txt_7月深夜出勤時間.Left = 4.803151!
        Me.txt_7月深夜出勤時間.Name = "txt_7月深夜出勤時間"
        Me.txt_7月深夜出勤時間.Top = 7.535325!
        Me.txt_7月深夜出勤時間.Width = 0.5905512!
        '
        'txt_8月深夜出勤時間
        '
        Me.txt_8月深夜出勤時間.Height = 0.1338583!
        Me.txt_8月深夜出勤時間.Left = 5.437009!
        Me.txt_8月深夜出勤時間.Name = "txt_8月深夜出勤時間"
        Me.txt_8月深夜出勤時間.Top = 7.535325!
        Me.txt_8月深夜出勤時間.Width = 0.5905512!
        '
        'txt_9月深夜出勤時間
        '
        Me.txt_9月深夜出勤時間.Height = 0.1338583!
        Me.txt_9月深夜出勤時間.Left = 6.070868!
        Me.txt_9月深夜出勤時間.Name = "txt_9月深夜出勤時間"
        Me.txt_9月深夜出勤時間.Top = 7.535325!
        Me.txt_9月深夜出勤時間.Width = 0.5905512!
        '
        'txt_10月深夜出勤時間
        '
        Me.txt_10月深夜出勤時間.Height = 0.1338583!
        Me.txt_10月深夜出勤時間.Left = 6.704726!
        Me.txt_10月深夜出勤時間.Name = "txt_10月深夜出勤時間"
        Me.txt_10月深夜出勤時間.Top = 7.535325!
        Me.txt_10月深夜出勤時間.Width = 0.5905512!
        '
        'txt_11月深夜出勤時間
        '
        Me.txt_11月深夜出勤時間.Height = 0.1338583!
        Me.txt_11月深夜出勤時間.Left = 7.338584!
        Me.txt_11月深夜出勤時間.Name = "txt_11月深夜出勤時間"
        Me.txt_11月深夜出勤時間.Top = 7.535325!
        Me.txt_11月深夜出勤時間.Width = 0.5905512!
        '
        'txt_12月深夜出勤時間
        '
        Me.txt_12月深夜出勤時間.Height = 0.1338583!
        Me.txt_12月深夜出勤時間.Left = 7.972442!
        Me.txt_12月深夜出勤時間.Name = "txt_12月深夜出勤時間"
        Me.txt_12月深夜出勤時間.Top = 7.535325!
        Me.txt_12月深夜出勤時間.Width = 0.5905512!
        '
        'txt_賞与1深夜出勤時間
        '
        Me.txt_賞与1深夜出勤時間.Height = 0.1338583!
        Me.txt_賞与1深夜出勤時間.Left = 8.6063!
        Me.txt_賞与1深夜出勤時間.Name = "txt_賞与1深夜出勤時間"
        Me.txt_賞与1深夜出勤時間.Top = 7.535325!
        Me.txt_賞与1深夜出勤時間.Width = 0.5866142!
        '
        'txt_賞与2深夜出勤時間
        '
        Me.txt_賞与2深夜出勤時間.Height = 0.1338583!
        Me.txt_賞与2深夜出勤時間.Left = 9.196852!
        Me.txt_賞与2深夜出勤時間.Name = "txt_賞与2深夜出勤時間"
        Me.txt_賞与2深夜出勤時間.Top = 7.535325!
        Me.txt_賞与2深夜出勤時間.Width = 0.5866142!
        '
        'txt_賞与3深夜出勤時間
        '
        Me.txt_賞与3深夜出勤時間.Height = 0.1338583!
        Me.txt_賞与3深夜出勤時間.Left = 9.787403!
        Me.txt_賞与3深夜出勤時間.Name = "txt_賞与3深夜出勤時間"
        Me.txt_賞与3深夜出勤時間.Top = 7.535325!
        Me.txt_賞与3深夜出勤時間.Width = 0.5866142!
        '
        'txt_深夜出勤時間総合計
        '
        Me.txt_深夜出勤時間総合計.Height = 0.1338583!
        Me.txt_深夜出勤時間総合計.Left = 10.37795!
        Me.txt_深夜出勤時間総合計.Name = "txt_深夜出勤時間総合計"
        Me.txt_深夜出勤時間総合計.Top = 7.535325!
        Me.txt_深夜出勤時間総合計.Width = 0.6692914!
        '
        'txt_1月休日出勤時間
        '
        Me.txt_1月休日出勤時間.Height = 0.1338583!
        Me.txt_1月休日出勤時間.Left = 1.0001!
        Me.txt_1月休日出勤時間.Name = "txt_1月休日出勤時間"
        Me.txt_1月休日出勤時間.Top = 7.669183!
        Me.txt_1月休日出勤時間.Width = 0.5905512!
        '
        'txt_2月休日出勤時間
        '
        Me.txt_2月休日出勤時間.Height = 0.1338583!
        Me.txt_2月休日出勤時間.Left = 1.63386!
        Me.txt_2月休日出勤時間.Name = "txt_2月休日出勤時間"
        Me.txt_2月休日出勤時間.Top = 7.669183!
        Me.txt_2月休日出勤時間.Width = 0.5905512!
        '
        'txt_3月休日出勤時間
        '
        Me.txt_3月休日出勤時間.Height = 0.1338583!
        Me.txt_3月休日出勤時間.Left = 2.267718!
        Me.txt_3月休日出勤時間.Name = "txt_3月休日出勤時間"
        Me.txt_3月休日出勤時間.Top = 7.669183!
        Me.txt_3月休日出勤時間.Width = 0.5905512!
        '
        'txt_4月休日出勤時間
        '
        Me.txt_4月休日出勤時間.Height = 0.1338583!
        Me.txt_4月休日出勤時間.Left = 2.901577!
        Me.txt_4月休日出勤時間.Name = "txt_4月休日出勤時間"
        Me.txt_4月休日出勤時間.Top = 7.669183!
        Me.txt_4月休日出勤時間.Width = 0.5905512!
        '
        'txt_5月休日出勤時間
        '
        Me.txt_5月休日出勤時間.Height = 0.1338583!
        Me.txt_5月休日出勤時間.Left = 3.535435!
        Me.txt_5月休日出勤時間.Name = "txt_5月休日出勤時間"
        Me.txt_5月休日出勤時間.Top = 7.669183!
        Me.txt_5月休日出勤時間.Width = 0.5905512!
        '
        'txt_6月休日出勤時間
        '
        Me.txt_6月休日出勤時間.Height = 0.1338583!
        Me.txt_6月休日出勤時間.Left = 4.169293!
        Me.txt_6月休日出勤時間.Name = "txt_6月休日出勤時間"
        Me.txt_6月休日出勤時間.Top = 7.669183!
        Me.txt_6月休日出勤時間.Width = 0.5905512!
        '
        'txt_7月休日出勤時間
        '
        Me.txt_7月休日出勤時間.Height = 0.1338583!
        Me.txt_7月休日出勤時間.Left = 4.803151!
        Me.txt_7月休日出勤時間.Name = "txt_7月休日出勤時間"
        Me.txt_7月休日出勤時間.Top = 7.669183!
        Me.txt_7月休日出勤時間.Width = 0.5905512!
        '
        'txt_8月休日出勤時間
        '
        Me.txt_8月休日出勤時間.Height = 0.1338583!
        Me.txt_8月休日出勤時間.Left = 5.437009!
        Me.txt_8月休日出勤時間.Name = "txt_8月休日出勤時間"
        Me.txt_8月休日出勤時間.Top = 7.669183!
        Me.txt_8月休日出勤時間.Width = 0.5905512!
        '
        'txt_9月休日出勤時間
        '
        Me.txt_9月休日出勤時間.Height = 0.1338583!
        Me.txt_9月休日出勤時間.Left = 6.070868!
        Me.txt_9月休日出勤時間.Name = "txt_9月休日出勤時間"
        Me.txt_9月休日出勤時間.Top = 7.669183!
        Me.txt_9月休日出勤時間.Width = 0.5905512!
        '
        'txt_10月休日出勤時間
        '
        Me.txt_10月休日出勤時間.Height = 0.1338583!
        Me.txt_10月休日出勤時間.Left = 6.704726!
        Me.txt_10月休日出勤時間.Name = "txt_10月休日出勤時間"
        Me.txt_10月休日出勤時間.Top = 7.669183!
        Me.txt_10月休日出勤時間.Width = 0.5905512!
        '
        'txt_11月休日出勤時間
        '
        Me.txt_11月休日出勤時間.Height = 0.1338583!
        Me.txt_11月休日出勤時間.Left = 7.338584!
        Me.txt_11月休日出勤時間.Name = "txt_11月休日出勤時間"
        Me.txt_11月休日出勤時間.Top = 7.669183!
        Me.txt_11月休日出勤時間.Width = 0.5905512!
        '
        'txt_12月休日出勤時間
        '
        Me.txt_12月休日出勤時間.Height = 0.1338583!
        Me.txt_12月休日出勤時間.Left = 7.972442!
        Me.txt_12月休日出勤時間.Name = "txt_12月休日出勤時間"
        Me.txt_12月休日出勤時間.Top = 7.669183!
        Me.txt_12月休日出勤時間.Width = 0.5905512!
        '
        'txt_賞与1休日出勤時間
        '
        Me.txt_賞与1休日出勤時間.Height = 0.1338583!
        Me.txt_賞与1休日出勤時間.Left = 8.6063!
        Me.txt_賞与1休日出勤時間.Name = "txt_賞与1休日出勤時間"
        Me.txt_賞与1休日出勤時間.Top = 7.669183!
        Me.txt_賞与1休日出勤時間.Width = 0.5866142!
        '
        'txt_賞与2休日出勤時間
        '
        Me.txt_賞与2休日出勤時間.Height = 0.1338583!
        Me.txt_賞与2休日出勤時間.Left = 9.196852!
        Me.txt_賞与2休日出勤時間.Name = "txt_賞与2休日出勤時間"
        Me.txt_賞与2休日出勤時間.Top = 7.669183!
        Me.txt_賞与2休日出勤時間.Width = 0.5866142!
        '
        'txt_賞与3休日出勤時間
        '
        Me.txt_賞与3休日出勤時間.Height = 0.1338583!
        Me.txt_賞与3休日出勤時間.Left = 9.787403!
        Me.txt_賞与3休日出勤時間.Name = "txt_賞与3休日出勤時間"
        Me.txt_賞与3休日出勤時間.Top = 7.669183!
        Me.txt_賞与3休日出勤時間.Width = 0.5866142!
        '
        'txt_休日出勤時間総合計
        '
        Me.txt_休日出勤時間総合計.Height = 0.1338583!
        Me.txt_休日出勤時間総合計.Left = 10.37795!
        Me.txt_休日出勤時間総合計.Name = "txt_休日出勤時間総合計"
        Me.txt_休日出勤時間総合計.Top = 7.669183!
        Me.txt_休日出勤時間総合計.Width = 0.6692914!
        '
        'Line28
        '
        Me.Line28.Height = 0!
        Me.Line28.Left = 0.06260034!
        Me.Line28.LineWeight = 1!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 7.80301!
        Me.Line28.Width = 11.04695!
        Me.Line28.X1 = 0.06260034!
        Me.Line28.X2 = 11.10955!
        Me.Line28.Y1 = 7.80301!
        Me.Line28.Y2 = 7.80301!
        '
        'Label14
        '
        Me.Label14.Height = 0.1338583!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.07143044!
        Me.Label14.Name = "Label14"
        Me.Label14.ShrinkToFit = True
        Me.Label14.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label14.Text = "出勤時間"
        Me.Label14.Top = 7.13375!
        Me.Label14.Width = 0.9333333!
        '
        'txt_1月出勤時間
        '
        Me.txt_1月出勤時間.Height = 0.1338583!
        Me.txt_1月出勤時間.Left = 1.0001!
        Me.txt_1月出勤時間.Name = "txt_1月出勤時間"
        Me.txt_1月出勤時間.Top = 7.13375!
        Me.txt_1月出勤時間.Width = 0.5905512!
        '
        'txt_2月出勤時間
        '
        Me.txt_2月出勤時間.Height = 0.1338583!
        Me.txt_2月出勤時間.Left = 1.63386!
        Me.txt_2月出勤時間.Name = "txt_2月出勤時間"
        Me.txt_2月出勤時間.Top = 7.13375!
        Me.txt_2月出勤時間.Width = 0.5905512!
        '
        'txt_3月出勤時間
        '
        Me.txt_3月出勤時間.Height = 0.1338583!
        Me.txt_3月出勤時間.Left = 2.267718!
        Me.txt_3月出勤時間.Name = "txt_3月出勤時間"
        Me.txt_3月出勤時間.Top = 7.13375!
        Me.txt_3月出勤時間.Width = 0.5905512!
        '
        'txt_4月出勤時間
        '
        Me.txt_4月出勤時間.Height = 0.1338583!
        Me.txt_4月出勤時間.Left = 2.901577!
        Me.txt_4月出勤時間.Name = "txt_4月出勤時間"
        Me.txt_4月出勤時間.Top = 7.13375!
        Me.txt_4月出勤時間.Width = 0.5905512!
        '
        'txt_5月出勤時間
        '
        Me.txt_5月出勤時間.Height = 0.1338583!
        Me.txt_5月出勤時間.Left = 3.535435!
        Me.txt_5月出勤時間.Name = "txt_5月出勤時間"
        Me.txt_5月出勤時間.Top = 7.13375!
        Me.txt_5月出勤時間.Width = 0.5905512!
        '
        'txt_6月出勤時間
        '
        Me.txt_6月出勤時間.Height = 0.1338583!
        Me.txt_6月出勤時間.Left = 4.169293!
        Me.txt_6月出勤時間.Name = "txt_6月出勤時間"
        Me.txt_6月出勤時間.Top = 7.13375!
        Me.txt_6月出勤時間.Width = 0.5905512!
        '
        'txt_7月出勤時間
        '
        Me.txt_7月出勤時間.Height = 0.1338583!
        Me.txt_7月出勤時間.Left = 4.803151!
        Me.txt_7月出勤時間.Name = "txt_7月出勤時間"
        Me.txt_7月出勤時間.Top = 7.13375!
        Me.txt_7月出勤時間.Width = 0.5905512!
        '
        'txt_8月出勤時間
        '
        Me.txt_8月出勤時間.Height = 0.1338583!
        Me.txt_8月出勤時間.Left = 5.437009!
        Me.txt_8月出勤時間.Name = "txt_8月出勤時間"
        Me.txt_8月出勤時間.Top = 7.13375!
        Me.txt_8月出勤時間.Width = 0.5905512!
        '
        'txt_9月出勤時間
        '
        Me.txt_9月出勤時間.Height = 0.1338583!
        Me.txt_9月出勤時間.Left = 6.070868!
        Me.txt_9月出勤時間.Name = "txt_9月出勤時間"
        Me.txt_9月出勤時間.Top = 7.13375!
        Me.txt_9月出勤時間.Width = 0.5905512!
        '
        'txt_10月出勤時間
        '
        Me.txt_10月出勤時間.Height = 0.1338583!
        Me.txt_10月出勤時間.Left = 6.704726!
        Me.txt_10月出勤時間.Name = "txt_10月出勤時間"
        Me.txt_10月出勤時間.Top = 7.13375!
        Me.txt_10月出勤時間.Width = 0.5905512!
        '
        'txt_11月出勤時間
        '
        Me.txt_11月出勤時間.Height = 0.1338583!
        Me.txt_11月出勤時間.Left = 7.338584!
        Me.txt_11月出勤時間.Name = "txt_11月出勤時間"
        Me.txt_11月出勤時間.Top = 7.13375!
        Me.txt_11月出勤時間.Width = 0.5905512!
        '
        'txt_12月出勤時間
        '
        Me.txt_12月出勤時間.Height = 0.1338583!
        Me.txt_12月出勤時間.Left = 7.972442!
        Me.txt_12月出勤時間.Name = "txt_12月出勤時間"
        Me.txt_12月出勤時間.Top = 7.13375!
        Me.txt_12月出勤時間.Width = 0.5905512!
        '
        'txt_賞与1出勤時間
        '
        Me.txt_賞与1出勤時間.Height = 0.1338583!
        Me.txt_賞与1出勤時間.Left = 8.6063!
        Me.txt_賞与1出勤時間.Name = "txt_賞与1出勤時間"
        Me.txt_賞与1出勤時間.Top = 7.13375!
        Me.txt_賞与1出勤時間.Width = 0.5866142!
        '
        'txt_賞与2出勤時間
        '
        Me.txt_賞与2出勤時間.Height = 0.1338583!
        Me.txt_賞与2出勤時間.Left = 9.196852!
        Me.txt_賞与2出勤時間.Name = "txt_賞与2出勤時間"
        Me.txt_賞与2出勤時間.Top = 7.13375!
        Me.txt_賞与2出勤時間.Width = 0.5866142!
        '
        'txt_賞与3出勤時間
        '
        Me.txt_賞与3出勤時間.Height = 0.1338583!
        Me.txt_賞与3出勤時間.Left = 9.787403!
        Me.txt_賞与3出勤時間.Name = "txt_賞与3出勤時間"
        Me.txt_賞与3出勤時間.Top = 7.13375!
        Me.txt_賞与3出勤時間.Width = 0.5866142!
        '
        'txt_出勤時間総合計
        '
        Me.txt_出勤時間総合計.Height = 0.1338583!
        Me.txt_出勤時間総合計.Left = 10.37795!
        Me.txt_出勤時間総合計.Name = "txt_出勤時間総合計"
        Me.txt_出勤時間総合計.Top = 7.13375!
        Me.txt_出勤時間総合計.Width = 0.6692914!
        '
        'lbl_年末調整還付
        '
        Me.lbl_年末調整還付.Height = 0.1338583!
        Me.lbl_年末調整還付.HyperLink = Nothing
        Me.lbl_年末調整還付.Left = 0.07143044!
        Me.lbl_年末調整還付.Name = "lbl_年末調整還付"
        Me.lbl_年末調整還付.ShrinkToFit = True
        Me.lbl_年末調整還付.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_年末調整還付.Text = "年末調整還付"
        Me.lbl_年末調整還付.Top = 6.196743!
        Me.lbl_年末調整還付.Width = 0.9333333!
        '
        'Label16
        '
        Me.Label16.Height = 0.1338583!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.07143044!
        Me.Label16.Name = "Label16"
        Me.Label16.ShrinkToFit = True
        Me.Label16.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label16.Text = "年末調整徴収"
        Me.Label16.Top = 6.330601!
        Me.Label16.Width = 0.9333333!
        '
        'Line2
        '
        Me.Line2.Height = 7.62323!
        Me.Line2.Left = 0.06250191!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1797807!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 0.06250191!
        Me.Line2.X2 = 0.062502!
        Me.Line2.Y1 = 0.1797807!
        Me.Line2.Y2 = 7.803011!
        '
        'txt_1月年調還付
        '
        Me.txt_1月年調還付.Height = 0.1338583!
        Me.txt_1月年調還付.Left = 1.0001!
        Me.txt_1月年調還付.Name = "txt_1月年調還付"
        Me.txt_1月年調還付.Top = 6.196743!
        Me.txt_1月年調還付.Width = 0.5905512!
        '
        'txt_1月年調徴収
        '
        Me.txt_1月年調徴収.Height = 0.1338583!
        Me.txt_1月年調徴収.Left = 1.0001!
        Me.txt_1月年調徴収.Name = "txt_1月年調徴収"
        Me.txt_1月年調徴収.Top = 6.330601!
        Me.txt_1月年調徴収.Width = 0.5905512!
        '
        'txt_2月年調還付
        '
        Me.txt_2月年調還付.Height = 0.1338583!
        Me.txt_2月年調還付.Left = 1.63386!
        Me.txt_2月年調還付.Name = "txt_2月年調還付"
        Me.txt_2月年調還付.Top = 6.196743!
        Me.txt_2月年調還付.Width = 0.5905512!
        '
        'txt_3月年調還付
        '
        Me.txt_3月年調還付.Height = 0.1338583!
        Me.txt_3月年調還付.Left = 2.267718!
        Me.txt_3月年調還付.Name = "txt_3月年調還付"
        Me.txt_3月年調還付.Top = 6.196743!
        Me.txt_3月年調還付.Width = 0.5905512!
        '
        'txt_4月年調還付
        '
        Me.txt_4月年調還付.Height = 0.1338583!
        Me.txt_4月年調還付.Left = 2.901577!
        Me.txt_4月年調還付.Name = "txt_4月年調還付"
        Me.txt_4月年調還付.Top = 6.196743!
        Me.txt_4月年調還付.Width = 0.5905512!
        '
        'txt_5月年調還付
        '
        Me.txt_5月年調還付.Height = 0.1338583!
        Me.txt_5月年調還付.Left = 3.535435!
        Me.txt_5月年調還付.Name = "txt_5月年調還付"
        Me.txt_5月年調還付.Top = 6.196743!
        Me.txt_5月年調還付.Width = 0.5905512!
    End Sub

End Class
