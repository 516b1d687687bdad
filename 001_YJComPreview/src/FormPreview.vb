''' <summary>
''' Shows an ActiveReports report in a preview window, hides several stock toolbar tools and adds
''' PDF and Excel export buttons. The caller must set ViewReport before the form loads, because Load
''' reads rpt.Document. ToolClick routes clicks on the added buttons by their Id. It asks for a file
''' name and hands the viewer's document to the matching exporter.
''' </summary>
Public Class FormPreview

    ''' <summary>
    ''' Holds the report whose document is displayed; it is set only through ViewReport and read
    ''' only in Load.
    ''' </summary>
    Private rpt As DataDynamics.ActiveReports.ActiveReport

    Private Sub FormPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ' Hides built-in tools by fixed position, so these indexes depend on the viewer's default
        ' toolbar layout.
        Viewer1.Toolbar.Tools.Item(0).Visible = False
        Viewer1.Toolbar.Tools.Item(4).Visible = False
        Viewer1.Toolbar.Tools.Item(5).Visible = False
        Viewer1.Toolbar.Tools.Item(20).Visible = False
        Viewer1.Toolbar.Tools.Item(21).Visible = False
        Viewer1.Toolbar.Tools.Item(22).Visible = False

        Dim Separator1 As DataDynamics.ActiveReports.Toolbar.Separator = New DataDynamics.ActiveReports.Toolbar.Separator()
        ' Inserting at positions 24, 25 and 26 keeps the separator and the two export buttons
        ' together, in that order.
        Viewer1.Toolbar.Tools.Insert(24, Separator1)

        'PDFエクスポート
        Dim Button1 As DataDynamics.ActiveReports.Toolbar.Button = New DataDynamics.ActiveReports.Toolbar.Button()
        Button1.Caption = "PDFエクスポート"
        Button1.ToolTip = "PDFファイルに変換して保存します"
        Button1.ImageIndex = 2
        Button1.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
        ' Ids 101 and 102 are what ToolClick switches on; changing one requires changing the
        ' matching Case.
        Button1.Id = 101
        Viewer1.Toolbar.Tools.Insert(25, Button1)

        'Excelエクスポート
        Dim Button2 As DataDynamics.ActiveReports.Toolbar.Button = New DataDynamics.ActiveReports.Toolbar.Button()
        With Button2
            .Caption = "Excelエクスポート"
            .ToolTip = "Excelファイルに変換して保存します"
            .ImageIndex = 2
            .ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
            .Id = 102
        End With
        Viewer1.Toolbar.Tools.Insert(26, Button2)

        Viewer1.Document = rpt.Document

        Dim mprt As DordaVo.ClassComProc = New DordaVo.ClassComProc
        mprt.FormSizeInitialize(Me)
        mprt = Nothing

    End Sub

    '書き込み先パラメタシート１（SetPropetyメソッドで設定）
    Public WriteOnly Property ViewReport() As DataDynamics.ActiveReports.ActiveReport
        Set(ByVal Value As DataDynamics.ActiveReports.ActiveReport)
            rpt = Value
        End Set
    End Property

    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Dim toolID As Long
        toolID = e.Tool.Id

        Select Case toolID
            Case 101
                SaveFileDialog1.Filter = "PDFファイル (*.PDF)|*.PDF"
                SaveFileDialog1.FileName = Viewer1.Document.Name

                ' Cancel leaves without exporting; otherwise the chosen path, which starts as the
                ' document name, is written.
                If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                Else
                    PdfExport1.Export(Viewer1.Document, SaveFileDialog1.FileName)
                End If

            Case 102 ' Export Excel
                SaveFileDialog1.Filter = "Excelファイル (*.xls)|*.xls"

                SaveFileDialog1.FileName = Viewer1.Document.Name
                If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                Else
                    XlsExport1.Export(Viewer1.Document, SaveFileDialog1.FileName)
                End If
        End Select

    End Sub

End Class
