''' <summary>
''' Checks the main window against seeded files: the five recipe lists, the material totals from
''' Calc, the per-row clear buttons, window bounds kept in My.Settings, the version dialog and the
''' help file beside the program.
''' </summary>
Public Class MainFormTests
    Inherits FormTest

    <Fact>
    Public Sub StartLoadsSavedDataIntoTheFiveRecipeLists()
        SeedFiles()

        Dim main As frmMain = Shown(New frmMain)

        ' Loading on start fills ItemData from ItemData.xml, and every recipe list gets the
        ' recipes in saved order.
        Assert.Equal(3, ItemData.Rows.Count)
        For Each list As ComboBox In {main.cmbRecipe1, main.cmbRecipe2, main.cmbRecipe3, main.cmbRecipe4, main.cmbRecipe5}
            Assert.Equal({"剣", "盾"}, list.Items.Cast(Of String))
        Next
    End Sub

    <Fact>
    Public Sub CalcMergesSharedMaterialsSkipsCountZeroAndTotals()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        main.cmbRecipe1.SelectedItem = "剣" : main.numAmount1.Value = 2
        main.cmbRecipe2.SelectedItem = "盾" : main.numAmount2.Value = 1
        ' Row 3 picks 剣 but keeps count 0, so it adds nothing.
        main.cmbRecipe3.SelectedItem = "剣"

        main.btnCalc.PerformClick()

        Dim rows = CType(main.gridResult.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray.Skip(1)))
        ' 剣×2 gives 銅 6 and 鉄 2, and 盾×1 adds 鉄 2 and 木材 4; at 10, 25 and 5 each that is
        ' 60+100+20=180. Skip(1) drops the first column.
        Assert.Equal({"銅,店売り,10,6,60", "鉄,バザー,25,4,100", "木材,その他,5,4,20"}, rows)
        Assert.Equal("180", main.txtTotal.Text)
    End Sub

    <Fact>
    Public Sub CalcLeavesOutAMaterialDeletedSince()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        OnDialog(Sub(dlg)
                     Dim f As frmItem = CType(dlg, frmItem)
                     f.gridItem.CurrentCell = f.gridItem(0, 0)
                     f.btnDelete.PerformClick()
                     f.btnOK.PerformClick()
                 End Sub)
        main.btnPrice.PerformClick()
        main.cmbRecipe1.SelectedItem = "剣" : main.numAmount1.Value = 1

        main.btnCalc.PerformClick()

        ' With 銅 (row 0) deleted, 剣×1 is left with 鉄×1 at 25.
        Assert.Equal("25", main.txtTotal.Text)
    End Sub

    <Fact>
    Public Sub ClearButtonEmptiesItsRow()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        main.cmbRecipe4.SelectedItem = "盾" : main.numAmount4.Value = 3

        main.btnClear4.PerformClick()

        Assert.Equal(-1, main.cmbRecipe4.SelectedIndex)
        Assert.Equal(0D, main.numAmount4.Value)
    End Sub

    <Fact>
    Public Sub WindowBoundsAreKeptInSettingsAndReopened()
        Dim main As frmMain = Shown(New frmMain)
        main.Bounds = New Rectangle(130, 90, 640, 520)

        main.Close()

        ' Closing stores size, location and the unmaximized state; a new main window reopens at
        ' the same bounds.
        Assert.Equal({New Size(640, 520).ToString, New Point(130, 90).ToString, "False"}, {My.Settings.Size.ToString, My.Settings.Location.ToString, My.Settings.Maximized.ToString})
        main = Shown(New frmMain)
        Assert.Equal(New Rectangle(130, 90, 640, 520), main.Bounds)
    End Sub

    <Fact>
    Public Sub VersionMenuShowsTheAssemblyVersionAndOkCloses()
        Dim main As frmMain = Shown(New frmMain)
        Dim ver As frmVer = Nothing
        Dim text As String = Nothing
        ' The label is read before OK closes the dialog, since the assertions run only after
        ' menuVer's modal call returns.
        OnDialog(Sub(dlg)
                     ver = CType(dlg, frmVer)
                     text = ver.lblVersion.Text
                     ver.btnOK.PerformClick()
                 End Sub)

        main.menuVer.PerformClick()

        Assert.Equal("Version " & GetType(frmVer).Assembly.GetName.Version.ToString, text)
        Assert.False(ver.Visible)
    End Sub

    <Fact>
    Public Sub HelpFileIsACompiledHelpBesideTheProgram()
        Dim path As String = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath), "ShpLstDqx.chm")

        ' ITSF is the signature at the start of a compiled HTML Help (.chm) file.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(path), 0, 4))
    End Sub

End Class
