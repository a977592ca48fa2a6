''' <summary>
''' Drives the recipe editor, mostly opened modally from the main window's recipe button with
''' OnDialog acting inside it, and checks what reaches RecipeData, RecipeData.xml and the main
''' window's recipe lists. Recipes are checked by name and by material slots. Saved slots hold
''' material Ids, which the editor shows back as names. Validation messages and the cancel
''' confirmation are answered through AnswerMessage.
''' </summary>
Public Class RecipeEditorTests
    Inherits FormTest

    <Fact>
    Public Sub FirstRecipeSavedOnOkIsListedAndCalculatedAtTheNextStart()
        SeedFiles()
        ' Materials exist but there is no recipe file, so the editor starts empty.
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "RecipeData.xml"))
        Dim main As frmMain = Shown(New frmMain)
        OnDialog(Sub(dlg)
                     Dim f As frmRecipe = CType(dlg, frmRecipe)
                     f.txtRecipeName.Text = "槍"
                     f.cmbItem1.SelectedItem = "木材" : f.numAmount1.Value = 2
                     ' Slot 2 stays empty between the two filled slots.
                     f.cmbItem3.SelectedItem = "鉄" : f.numAmount3.Value = 5
                     f.btnAdd.PerformClick()
                     f.btnOK.PerformClick()
                 End Sub)

        main.btnRecipe.PerformClick()

        Assert.Equal({"槍"}, main.cmbRecipe5.Items.Cast(Of String))
        ' Clearing the shared tables makes the new main window reload both files, so the total
        ' proves what OK saved: 木材 2×5 + 鉄 5×25 = 10+125 = 135.
        RecipeData = Nothing
        ItemData = Nothing
        main = Shown(New frmMain)
        main.cmbRecipe1.SelectedItem = "槍" : main.numAmount1.Value = 1
        main.btnCalc.PerformClick()
        Assert.Equal("135", main.txtTotal.Text)
    End Sub

    <Fact>
    Public Sub MoveAndDeleteOfLoadedRecipesReachTheMainWindow()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        OnDialog(Sub(dlg)
                     Dim f As frmRecipe = CType(dlg, frmRecipe)
                     f.txtRecipeName.Text = "槍"
                     f.btnAdd.PerformClick()
                     ' Rows are 剣, 盾, 槍; Up on 盾 gives 盾, 剣, 槍, then row 1 (剣) is deleted.
                     f.gridRecipe.CurrentCell = f.gridRecipe(0, 1)
                     f.btnUp.PerformClick()
                     f.gridRecipe.CurrentCell = f.gridRecipe(0, 1)
                     f.btnDelete.PerformClick()
                     f.btnOK.PerformClick()
                 End Sub)

        main.btnRecipe.PerformClick()

        Assert.Equal({"盾", "槍"}, main.cmbRecipe1.Items.Cast(Of String))
        ' The file's first row is 盾 with Id 2, Order renumbered to 1, then its slots 鉄(2)×2 and
        ' 木材(3)×4.
        Assert.Equal("盾,2,1,2,2,3,4", String.Join(",", LoadXMLData(DATATYPE.RECIPE_DATA).Rows(0).ItemArray.Take(7)))
    End Sub

    <Fact>
    Public Sub CancelAfterAChangeAsksAndKeepsTheSavedRecipes()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        OnDialog(Sub(dlg)
                     Dim f As frmRecipe = CType(dlg, frmRecipe)
                     f.txtRecipeName.Text = "槍"
                     f.btnAdd.PerformClick()
                     ' Queued inside the dialog callback, just before Cancel raises the
                     ' confirmation.
                     AnswerMessage("Yes")
                     f.btnCancel.PerformClick()
                 End Sub)

        main.btnRecipe.PerformClick()

        Assert.Equal("変更が保存されずに破棄されますがよろしいですか？", LastMessage)
        ' Yes discards 槍, so the lists keep only the saved recipes.
        Assert.Equal({"剣", "盾"}, main.cmbRecipe1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub OkWithNoRecipesCloses()
        Dim f As frmRecipe = Shown(New frmRecipe)

        f.btnOK.PerformClick()

        Assert.True(f.IsDisposed)
        Assert.Null(RecipeData)
    End Sub

    <Fact>
    Public Sub ReopenedEditorShowsMaterialNames()
        SeedFiles()
        RecipeData = LoadXMLData(DATATYPE.RECIPE_DATA)
        ItemData = LoadXMLData(DATATYPE.ITEM_DATA)

        Dim f As frmRecipe = Shown(New frmRecipe)

        Dim row As DataGridViewRow = f.gridRecipe.Rows(1)
        ' Slots read back as material names, not Ids, and the unused third slot shows empty text.
        Assert.Equal({"盾", "鉄", "2", "木材", "4", ""}, {"RecipeName", "ItemName1", "Amount1", "ItemName2", "Amount2", "ItemName3"}.Select(Function(c) row.Cells(c).Value.ToString))
    End Sub

    <Fact>
    Public Sub EmptyOrDuplicateNameAndAmountWithoutMaterialAreRefused()
        SeedFiles()
        RecipeData = LoadXMLData(DATATYPE.RECIPE_DATA)
        ItemData = LoadXMLData(DATATYPE.ITEM_DATA)
        Dim f As frmRecipe = Shown(New frmRecipe)

        AnswerMessage("OK")
        f.txtRecipeName.Text = ""
        f.btnAdd.PerformClick()
        Assert.Equal("レシピ名が入力されていません", LastMessage)

        AnswerMessage("OK")
        f.txtRecipeName.Text = "剣"
        f.btnAdd.PerformClick()
        Assert.Equal("他と重複するレシピ名は設定できません", LastMessage)

        AnswerMessage("OK")
        f.txtRecipeName.Text = "槍"
        ' An amount in slot 2 with no material picked is refused, and none of the three attempts
        ' adds a row.
        f.numAmount2.Value = 1
        f.btnAdd.PerformClick()
        Assert.Equal("素材2が選択されていません", LastMessage)
        Assert.Equal(2, f.gridRecipe.Rows.Count)
    End Sub

    <Fact>
    Public Sub UpdateEmptiesAClearedSlotAndTheCalculationLeavesItOut()
        SeedFiles()
        Dim main As frmMain = Shown(New frmMain)
        OnDialog(Sub(dlg)
                     Dim f As frmRecipe = CType(dlg, frmRecipe)
                     f.gridRecipe.CurrentCell = f.gridRecipe(0, 0)
                     ' Row 0 is 剣; clearing slot 2 drops its 鉄×1 before Edit writes the row back.
                     f.btnClear2.PerformClick()
                     f.btnEdit.PerformClick()
                     f.btnOK.PerformClick()
                 End Sub)

        main.btnRecipe.PerformClick()

        Assert.Equal("1,3,,", String.Join(",", {"ItemID1", "Amount1", "ItemID2", "Amount2"}.Select(Function(c) RecipeData.Rows(0)(c).ToString)))
        main.cmbRecipe1.SelectedItem = "剣" : main.numAmount1.Value = 1
        main.btnCalc.PerformClick()
        ' Only 銅×3 at 10 remains, giving 30.
        Assert.Equal("30", main.txtTotal.Text)
    End Sub

End Class
