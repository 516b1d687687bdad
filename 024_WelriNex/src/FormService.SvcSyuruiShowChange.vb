' Enables or disables the service-type radio buttons on the form according to a start date passed
' as a yyyymmdd integer. Two independent date thresholds are checked one after the other. Every
' call sets the state of all fourteen buttons it touches, so their state depends only on the
' latest FromDay.
Partial Public Class FormService
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' サービス種類コード表示コントロールをアクティブ、非アクティブにする
    ''' </summary>
    ''' <param name="FromDay">開始日</param>
    Private Sub SvcSyuruiShowChange(ByVal FromDay As Integer)
        ' Comparing the integers gives date order because yyyymmdd digits grow with the date. For
        ' example, 20120331 is below 20120401, so these buttons stay enabled, while 20120401
        ' itself disables them.
        If FromDay >= 20120401 Then
            Me.RadioService23.Enabled = False               '2:活動参加型短期集中予防サービス　　
            Me.RadioService51.Enabled = False               '5.介護予防通所介護（みなし）
            Me.RadioService81.Enabled = False               '8:栄養改善サービス
            Me.RadioService82.Enabled = False               '8:口腔機能向上サービス
            Me.RadioService83.Enabled = False               '8:閉じこもり予防・支援サービス
            Me.RadioService84.Enabled = False               '8:認知症予防サービス
            Me.RadioService85.Enabled = False               '8:うつ予防・支援サービス
            Me.RadioService86.Enabled = False               '8:予防通所看護サービス
            Me.RadioService91.Enabled = False               '9:予防通所リハビリテーション（みなし）
            Me.RadioService92.Enabled = False               '9:予防訪問介護相当サービス
            Me.RadioService93.Enabled = False               '9:予防訪問入浴介護相当サービス
            Me.RadioService94.Enabled = False               '9:介護予防ケアマネジメント
            Me.RadioService95.Enabled = False               '9:第一号訪問サービス
        Else
            ' Each button disabled in the branch above is re-enabled here, so choosing an earlier
            ' date undoes an earlier disable.
            Me.RadioService23.Enabled = True               '2:活動参加型短期集中予防サービス　　
            Me.RadioService51.Enabled = True               '5.介護予防通所介護（みなし）
            Me.RadioService81.Enabled = True               '8:栄養改善サービス
            Me.RadioService82.Enabled = True               '8:口腔機能向上サービス
            Me.RadioService83.Enabled = True               '8:閉じこもり予防・支援サービス
            Me.RadioService84.Enabled = True               '8:認知症予防サービス
            Me.RadioService85.Enabled = True               '8:うつ予防・支援サービス
            Me.RadioService86.Enabled = True               '8:予防通所看護サービス
            Me.RadioService91.Enabled = True               '9:予防通所リハビリテーション（みなし）
            Me.RadioService92.Enabled = True              '9:予防訪問介護相当サービス
            Me.RadioService93.Enabled = True              '9:予防訪問入浴介護相当サービス
            Me.RadioService94.Enabled = True               '9:介護予防ケアマネジメント
            Me.RadioService95.Enabled = True               '9:第一号訪問サービス
        End If
        ' This check is separate from the first threshold. A date of 20130401 disables thirteen
        ' buttons but keeps RadioService31 enabled, and 20140401 or later disables that one too.
        If FromDay >= 20140401 Then
            Me.RadioService31.Enabled = False               '3:生活リハビリ訪問サービス
        Else
            Me.RadioService31.Enabled = True               '3:生活リハビリ訪問サービス
        End If
    End Sub
End Class
