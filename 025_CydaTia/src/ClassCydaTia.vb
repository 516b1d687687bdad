Option Strict Off
Option Explicit On
''' <summary>
''' Runs a chain of modal screens over shared state. It reads a temporary folder from a setting,
''' opens the main database into ComDB, and loads three master tables into the shared DataSets
''' dsOther, dsCity and dsJigyo before any form opens. It then shows one dialog at a time, chosen by
''' the shared ScreenMode. When ScreenMode becomes TYPE_END, it deletes the CydaTia.grd temporary
''' file and disposes the DataSets.
''' </summary>
Public Class ClassCydaTia
    Public Sub JukyuMain()
        Dim clsReg As New DordaVo.ClassComReg
        ' TempPath is joined directly to a file name at the end, so it must end with a path
        ' separator.
        TempPath = clsReg.ReadRegValue("COMMON", "TempPath")
        clsReg = Nothing

        ComDB = New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'その他事業区分マスター読込
        Dim cComData As New IxtaTix.ClassComData
        dsOther = New DataSet
        ' If this master read fails, no screen is shown and the cleanup below is skipped.
        If cComData.OtherJgMasterRead(dsOther, IxtaTix.ClassComData.OtherJgType.JogenJg, "OtherJgy") = False Then
            Exit Sub
        End If
        '都道府県マスター読込
        dsCity = New DataSet
        ' Unlike the read above, the results of the city and business master reads are not
        ' checked, so the screens still open if either read fails.
        cComData.CityMasterRead(dsCity, "City")
        dsJigyo = New DataSet
        cComData.JigyoMasterRead(dsJigyo, "", "", "JgyBase")

        cComData = Nothing

        ' The basic screen always opens first.
        ScreenMode = ScreenType.TYPE_KIHON

        Dim frm As New Form
        ' Only TYPE_END leaves this loop; whatever value ScreenMode holds after each dialog closes
        ' picks the next screen.
        Do
            ' A ScreenMode value that matches no Case shows nothing and loops straight around
            ' again.
            Select Case ScreenMode
                Case ScreenType.TYPE_KIHON
                    frm = New FormKihon
                    frm.ShowDialog()
                    ' Each visit builds a new form instance, so a screen keeps no state of its own
                    ' between visits; anything that must persist has to live in shared fields.
                    frm.Dispose()
                    frm = Nothing

                Case ScreenType.TYPE_SIKYUINFO
                    frm = New FormSikyuJouhou
                    frm.ShowDialog()
                    frm.Dispose()
                    frm = Nothing

                Case ScreenType.TYPE_SIKYUCONT
                    frm = New FormSikyuNaiyou
                    frm.ShowDialog()
                    frm.Dispose()
                    frm = Nothing

                Case ScreenType.TYPE_KEIYAKU
                    frm = New FormKeiyaku
                    frm.ShowDialog()
                    frm.Dispose()
                    frm = Nothing

                Case ScreenType.TYPE_END
                    Exit Do
            End Select
        Loop

        'テンポラリファイルがある場合は削除する
        If My.Computer.FileSystem.FileExists(TempPath & "CydaTia.grd") Then
            My.Computer.FileSystem.DeleteFile(TempPath & "CydaTia.grd")
        End If
        If IsNothing(dsCity) = False Then
            dsCity.Dispose()
        End If
        If IsNothing(dsJigyo) = False Then
            dsJigyo.Dispose()
        End If
        If IsNothing(dsOther) = False Then
            dsOther.Dispose()
        End If
        ComDB = Nothing
    End Sub
End Class
