''' <summary>
''' Maintains a list of materials in a grid, each row holding an Id, an Order, a name, a numeric Per
''' value and one of three shop labels. On load the grid is bound to a copy of ItemData. Add, edit,
''' move and delete work on the grid's DataTable and set Dirty, while OK and Apply pass the table to
''' SaveXMLData, copy it back into ItemData and clear Dirty. Selecting a row fills the input
''' controls and enables the buttons that act on it, so edit, move and delete always use the first
''' selected row. Cancel asks for confirmation only while Dirty is set.
''' </summary>
Public Class frmItem

    ''' <summary>
    ''' Every change handler sets this, and only a save with an existing table clears it; Cancel
    ''' reads it to decide whether to ask before closing.
    ''' </summary>
    Private Dirty As Boolean = False

    Private Sub frmItem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Empties whatever table the grid still holds. When ItemData is Nothing, that emptied
        ' table stays bound.
        If gridItem.DataSource IsNot Nothing Then
            Dim dtItem As DataTable = gridItem.DataSource
            dtItem.Clear()
        End If

        If ItemData IsNot Nothing Then
            ' A copy keeps edits out of ItemData until OK or Apply copies the table back.
            gridItem.DataSource = ItemData.Copy
        End If

        txtItemName.Text = ""
        numPer.Value = 0
        rdoShop.Checked = True

        gridItem.ClearSelection()
    End Sub

    Private Sub gridItem_SelectionChanged(sender As Object, e As System.EventArgs) Handles gridItem.SelectionChanged
        If gridItem.SelectedRows.Count = 0 Then
            btnEdit.Enabled = False
            btnUp.Enabled = False
            btnDown.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEdit.Enabled = True
            btnDelete.Enabled = True
            Dim selectedRow As DataGridViewRow = gridItem.SelectedRows(0)
            ' Up is disabled on the first row and Down on the last, so btnUpDown_Click never
            ' reaches past either end. For example, with 3 rows and index 2 selected, Down is off.
            If selectedRow.Index = 0 Then btnUp.Enabled = False Else btnUp.Enabled = True
            If selectedRow.Index = gridItem.Rows.Count - 1 Then btnDown.Enabled = False Else btnDown.Enabled = True

            txtItemName.Text = selectedRow.Cells("ItemName").Value.ToString
            ' Per is stored as text, so it is parsed back before being shown in numPer.
            numPer.Value = Integer.Parse(selectedRow.Cells("Per").Value.ToString)

            ' Any other label leaves the radio buttons as they were.
            Select Case selectedRow.Cells("Shop").Value.ToString
                Case "店売り"
                    rdoShop.Checked = True
                Case "バザー"
                    rdoBazar.Checked = True
                Case "その他"
                    rdoElse.Checked = True
            End Select
        End If
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        If Not CheckInput() Then Exit Sub
        ' The new Id is one above the highest existing Id. With Ids 1, 2 and 5 it becomes 6, and a
        ' freed Id is not reused while a higher one remains.
        Dim MaxID As Integer = GetMaxID()
        Dim dtItem As DataTable = gridItem.DataSource
        If dtItem Is Nothing Then
            ' On the first add with no bound table, a table with five text columns is built here.
            dtItem = New DataTable
            dtItem.Columns.Add("Id")
            dtItem.Columns.Add("Order")
            dtItem.Columns.Add("ItemName")
            dtItem.Columns.Add("Per")
            dtItem.Columns.Add("Shop")
        End If
        Dim row As DataRow = dtItem.NewRow
        row("Id") = (MaxID + 1).ToString
        ' Order is the row count plus one, so the new row sorts last.
        row("Order") = (dtItem.Rows.Count + 1).ToString
        row("ItemName") = txtItemName.Text.Trim
        row("Per") = numPer.Value.ToString
        If rdoShop.Checked Then
            row("Shop") = "店売り"
        ElseIf rdoBazar.Checked Then
            row("Shop") = "バザー"
        ElseIf rdoElse.Checked Then
            row("Shop") = "その他"
        End If
        dtItem.Rows.Add(row)
        gridItem.DataSource = dtItem
        Dirty = True
    End Sub

    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        ' Edit mode leaves the selected row out of the duplicate check, so keeping the same name
        ' passes.
        If Not CheckInput(True) Then Exit Sub
        Dim dtItem As DataTable = gridItem.DataSource
        Dim idx As Integer = gridItem.SelectedRows(0).Index
        Dim row As DataRow = dtItem.Rows(idx)
        row("ItemName") = txtItemName.Text.Trim
        row("Per") = numPer.Value.ToString
        If rdoShop.Checked Then
            row("Shop") = "店売り"
        ElseIf rdoBazar.Checked Then
            row("Shop") = "バザー"
        ElseIf rdoElse.Checked Then
            row("Shop") = "その他"
        End If
        gridItem.DataSource = dtItem
        Dirty = True
    End Sub

    Private Sub btnUpDown_Click(sender As System.Object, e As System.EventArgs) Handles btnUp.Click, btnDown.Click
        Dim dtItem As DataTable = gridItem.DataSource
        Dim idx As Integer = gridItem.SelectedRows(0).Index
        Dim row As DataRow = dtItem.Rows(idx)
        Dim idx2 As Integer = -1
        Dim row2 As DataRow = Nothing

        If sender.Equals(btnUp) Then
            idx2 = idx - 1
        ElseIf sender.Equals(btnDown) Then
            idx2 = idx + 1
        Else
            Exit Sub
        End If
        row2 = dtItem.Rows(idx2)

        ' rowWork is a detached scratch row that only holds values during the swap. Whole
        ' ItemArrays are swapped, so Id travels with its row, and Order is swapped too.
        Dim rowWork As DataRow = dtItem.NewRow
        rowWork.ItemArray = row.ItemArray
        row.ItemArray = row2.ItemArray
        row2.ItemArray = rowWork.ItemArray
        rowWork = Nothing

        ' Renumbering restores Order to 1..n by position after the swap.
        RenewOrders()

        gridItem.ClearSelection()
        ' Reselecting the moved row at its new index lets repeated clicks keep moving the same
        ' item.
        gridItem.Rows(idx2).Selected = True
        gridItem.CurrentCell = gridItem(0, idx2)
        gridItem.Refresh()
        Dirty = True
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Dim dtItem As DataTable = gridItem.DataSource
        Dim idx As Integer = gridItem.SelectedRows(0).Index
        ' With no current cell, the grid reads no cells of the row while it is removed.
        gridItem.CurrentCell = Nothing
        dtItem.Rows(idx).Delete()
        ' AcceptChanges removes the deleted row from Rows, so table indexes match grid indexes
        ' again.
        dtItem.AcceptChanges()
        gridItem.DataSource = dtItem
        Dirty = True
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click, btnApply.Click
        Dim dtItem As DataTable = gridItem.DataSource
        ' With no material added yet the grid has no table, and there is nothing to save.
        If dtItem IsNot Nothing Then
            SaveXMLData(dtItem, DATATYPE.ITEM_DATA)
            ItemData = dtItem.Copy
            Dirty = False
        End If
        ' Apply keeps the form open; only OK closes it.
        If sender.Equals(btnOK) Then
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        If Dirty Then
            ' DefaultButton2 makes No the default, so pressing Enter keeps the dialog open. Yes
            ' closes and discards the changes.
            Select Case MsgBox("変更が保存されずに破棄されますがよろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "確認")
                Case MsgBoxResult.Yes
                    Me.Close()
                Case MsgBoxResult.No
                    Exit Sub
            End Select
        Else
            Me.Close()
        End If
    End Sub

    Private Function GetMaxID() As Integer
        Dim MaxID As Integer = 0
        Dim dtItem As DataTable = gridItem.DataSource
        ' With no table the maximum is 0, so the first Id becomes 1.
        If dtItem Is Nothing Then Return 0
        For Each row As DataRow In dtItem.Rows
            Dim id As Integer = Integer.Parse(row("ID").ToString)
            If id > MaxID Then MaxID = id
        Next
        Return MaxID
    End Function

    Private Function CheckInput(Optional EditMode As Boolean = False) As Boolean
        '追加・更新ボタンクリック時の入力値の妥当性チェック
        'EditMode=True:データ編集　False:新規登録
        '戻り値：ブール型
        'EditMode=True:自己重複を除いて値をチェックする
        Dim IsError As Boolean = False
        Dim Msg As String = ""
        Dim focusSet As Control = Nothing

        '素材名必須チェック
        If txtItemName.Text.Trim = "" Then
            IsError = True
            Msg &= "素材名が入力されていません"
            focusSet = txtItemName
        End If

        ' Names are compared by exact string equality against the trimmed input. Stored names were
        ' trimmed when saved.
        For Each row As DataGridViewRow In gridItem.Rows
            'データ編集時、自己重複は無視
            If EditMode AndAlso row.Selected = True Then Continue For
            '素材名重複チェック
            If row.Cells("ItemName").Value.ToString = txtItemName.Text.Trim Then
                IsError = True
                ' Both errors can show together, one per line.
                If Msg <> "" Then Msg &= vbCrLf
                Msg &= "他と重複する素材名は設定できません"
                focusSet = txtItemName
            End If
        Next

        'エラーメッセージが存在すればOKにしない
        If IsError Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "入力エラー")
            ' Every error path sets focusSet to the name box.
            focusSet.Focus()
        End If

        Return Not IsError
    End Function

    Private Sub RenewOrders()
        ' DataTableのorder値を再作成する
        Dim dtItem As DataTable = gridItem.DataSource
        Dim order As Integer = 0

        ' Order is rewritten as 1, 2, 3… following the current row positions.
        For Each row As DataRow In dtItem.Rows
            order += 1
            row("Order") = order.ToString
        Next

        gridItem.DataSource = dtItem
    End Sub

End Class
