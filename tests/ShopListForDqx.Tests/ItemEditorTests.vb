''' <summary>
''' Drives the material editor through its buttons, either shown alone or opened modally from the
''' main window's price button, where OnDialog acts on it inside the modal loop. Add fills in name,
''' price and shop, then clicks Add. The tests check the validation messages, the cancel
''' confirmation and what reaches ItemData and ItemData.xml.
''' </summary>
Public Class ItemEditorTests
    Inherits FormTest

    <Fact>
    Public Sub EditsAreSavedToTheFileAndItemData()
        Dim main As frmMain = Shown(New frmMain)
        ' Registered before the click, since btnPrice blocks until the editor closes; the timer
        ' runs this inside that modal loop.
        OnDialog(Sub(dlg)
                     Dim f As frmItem = CType(dlg, frmItem)
                     Add(f, "銅", 10, f.rdoShop)
                     Add(f, "鉄", 25, f.rdoShop)
                     Add(f, "木材", 5, f.rdoElse)
                     ' Cell (column 0, row 1) is 鉄; after the edit, Up puts it first, so row 1
                     ' becomes 銅, which is then deleted.
                     f.gridItem.CurrentCell = f.gridItem(0, 1)
                     f.numPer.Value = 30 : f.rdoBazar.Checked = True
                     f.btnEdit.PerformClick()
                     f.btnUp.PerformClick()
                     f.gridItem.CurrentCell = f.gridItem(0, 1)
                     f.btnDelete.PerformClick()
                     f.btnApply.PerformClick()
                     f.btnOK.PerformClick()
                 End Sub)

        main.btnPrice.PerformClick()

        For Each saved As DataTable In {ItemData, LoadXMLData(DATATYPE.ITEM_DATA)}
            ' Expected Ids and Orders: 鉄 moved to Order 1, and 木材 keeps Order 3 after 銅 is
            ' deleted, so deletion does not renumber.
            Assert.Equal({"2,1,鉄,30,バザー", "3,3,木材,5,その他"}, saved.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
        Next
    End Sub

    <Fact>
    Public Sub EmptyOrDuplicateNameIsRefused()
        Dim f As frmItem = Shown(New frmItem)
        Add(f, "銅", 10, f.rdoShop)

        ' Queued before the click because the message box is modal; a name of one space counts as
        ' no name.
        AnswerMessage("OK")
        Add(f, " ", 10, f.rdoShop)
        Assert.Equal("素材名が入力されていません", LastMessage)

        AnswerMessage("OK")
        Add(f, "銅", 20, f.rdoShop)
        Assert.Equal("他と重複する素材名は設定できません", LastMessage)
        Assert.Equal(1, f.gridItem.Rows.Count)
    End Sub

    <Fact>
    Public Sub CancelAsksOnlyAfterAChange()
        Dim f As frmItem = Shown(New frmItem)
        f.btnCancel.PerformClick()
        Assert.True(f.IsDisposed)

        f = Shown(New frmItem)
        Add(f, "銅", 10, f.rdoShop)
        ' No keeps the editor open; Yes then closes it without touching ItemData.
        AnswerMessage("No")
        f.btnCancel.PerformClick()
        Assert.Equal("変更が保存されずに破棄されますがよろしいですか？", LastMessage)
        Assert.False(f.IsDisposed)
        AnswerMessage("Yes")
        f.btnCancel.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Null(ItemData)
    End Sub

    <Fact>
    Public Sub OkWithNoMaterialsCloses()
        Dim f As frmItem = Shown(New frmItem)

        f.btnOK.PerformClick()

        Assert.True(f.IsDisposed)
        Assert.Null(ItemData)
    End Sub

    <Fact>
    Public Sub MoveMakesTheMovedNameTheCurrentCell()
        Dim f As frmItem = Shown(New frmItem)
        Add(f, "銅", 10, f.rdoShop)
        Add(f, "鉄", 25, f.rdoShop)
        f.gridItem.CurrentCell = f.gridItem(0, 1)

        f.btnUp.PerformClick()

        Assert.Equal("鉄", f.gridItem.CurrentCell.Value)
    End Sub

    Private Shared Sub Add(ByVal f As frmItem, ByVal name As String, ByVal per As Integer, ByVal shop As RadioButton)
        f.txtItemName.Text = name
        f.numPer.Value = per
        shop.Checked = True
        f.btnAdd.PerformClick()
    End Sub

End Class
