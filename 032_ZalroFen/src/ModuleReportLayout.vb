''' <summary>
''' 様式の欄を作る（各様式の InitializeComponent が使う）。位置・大きさはインチ。
''' </summary>
Module ModuleReportLayout

    '明細・見出しの欄（文字は小さめ、上下中央）
    Public Function ReportTextBox(ByVal Name As String, ByVal Left As Single, ByVal Top As Single, ByVal Width As Single, ByVal Height As Single) As DataDynamics.ActiveReports.TextBox
        ' Builds a text box from the given name and its left, top, width and height in inches. The
        ' text is 7pt and centred vertically.
        Dim txt As New DataDynamics.ActiveReports.TextBox
        txt.Name = Name
        txt.Left = Left
        txt.Top = Top
        txt.Width = Width
        txt.Height = Height
        ' With CanGrow off, the box keeps the given height even when its text is longer, so rows
        ' built from these boxes keep a fixed pitch.
        txt.CanGrow = False
        txt.Style = "font-size: 7pt; vertical-align: middle"
        txt.Text = Nothing
        Return txt
    End Function

    '項目名
    Public Function ReportLabel(ByVal Name As String, ByVal Left As Single, ByVal Top As Single, ByVal Width As Single, ByVal Height As Single) As DataDynamics.ActiveReports.Label
        ' Uses the same font and alignment as ReportTextBox, but the label starts with empty text
        ' rather than Nothing, and no CanGrow setting is made.
        Dim lbl As New DataDynamics.ActiveReports.Label
        lbl.Name = Name
        lbl.Left = Left
        lbl.Top = Top
        lbl.Width = Width
        lbl.Height = Height
        lbl.Style = "font-size: 7pt; vertical-align: middle"
        lbl.Text = ""
        Return lbl
    End Function

    '罫線
    Public Function ReportLine(ByVal Name As String, ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single, ByVal Y2 As Single) As DataDynamics.ActiveReports.Line
        ' Takes the two endpoints in inches rather than a left, top, width and height; a
        ' horizontal rule has Y1 equal to Y2.
        Dim lin As New DataDynamics.ActiveReports.Line
        lin.Name = Name
        lin.X1 = X1
        lin.Y1 = Y1
        lin.X2 = X2
        lin.Y2 = Y2
        Return lin
    End Function

End Module
