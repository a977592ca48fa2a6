Public Class MainFormTests
    Inherits FormTest

    <Fact>
    Public Sub StartLoadsSavedDataIntoTheFiveRecipeLists()
        SeedFiles()

        Dim main As frmMain = Shown(New frmMain)

        Assert.Equal(3, ItemData.Rows.Count)
        For Each list As ComboBox In {main.cmbRecipe1, main.cmbRecipe2, main.cmbRecipe3, main.cmbRecipe4, main.cmbRecipe5}
            Assert.Equal({"剣", "盾"}, list.Items.Cast(Of String))
        Next
    End Sub

End Class
