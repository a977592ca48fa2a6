''' <summary>
''' Edits the recipe list in a grid bound to a DataTable and writes it back through SaveXMLData. On
''' load the table is copied from modPublic.RecipeData, with five ItemName columns filled in from
''' the item IDs, and the five item combos are filled with the names in ItemData. Selecting a row
''' copies its values into the name box, the five item combos and the five amount boxes. Add and
''' Edit check those inputs with CheckInput and write them back as strings, looking IDs up by name.
''' Add, Edit, move and delete set Dirty; OK and Apply save a copy without the name columns and
''' clear Dirty, and Cancel asks before discarding changes.
''' </summary>
Public Class frmRecipe

    ''' <summary>
    ''' Dirty is True once the grid's table has been changed in this form since the last save.
    ''' </summary>
    Private Dirty As Boolean = False

    ''' <summary>
    ''' Form Load
    ''' </summary>
    Private Sub frmRecipe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the grid still holds a table from an earlier showing, its rows are emptied before the
        ' data is loaded again.
        If Not gridRecipe.DataSource Is Nothing Then
            Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
            dt.Clear()
        End If
        ' The combos are filled before the grid is bound, because binding can raise
        ' SelectionChanged, which looks names up in the combo item lists.
        Call BuildCombo()
        If Not modPublic.RecipeData Is Nothing Then
            Call DispRecipeData()
        End If

        ' Binding may have selected a row and filled the inputs, so they are reset here.
        ' ClearSelection then leaves no row selected, and SelectionChanged disables Edit, Up, Down
        ' and Delete.
        txtRecipeName.Text = ""
        cmbItem1.SelectedIndex = -1
        cmbItem2.SelectedIndex = -1
        cmbItem3.SelectedIndex = -1
        cmbItem4.SelectedIndex = -1
        cmbItem5.SelectedIndex = -1
        numAmount1.Value = 0
        numAmount2.Value = 0
        numAmount3.Value = 0
        numAmount4.Value = 0
        numAmount5.Value = 0

        gridRecipe.ClearSelection()
    End Sub

    ''' <summary>
    ''' グリッドのセル選択時処理
    ''' </summary>
    Private Sub gridRecipe_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridRecipe.SelectionChanged

        ' Edit, move and delete all act on SelectedRows(0), so they are enabled only while a row
        ' is selected.
        If gridRecipe.SelectedRows.Count = 0 Then
            btnEdit.Enabled = False
            btnUp.Enabled = False
            btnDown.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEdit.Enabled = True
            btnDelete.Enabled = True
            Dim dgr As DataGridViewRow = gridRecipe.SelectedRows(0)
            '--- 1行目なら上ボタン無効
            If dgr.Index = 0 Then
                btnUp.Enabled = False
            Else
                btnUp.Enabled = True
            End If
            '--- 最終行なら下ボタン無効
            If dgr.Index = gridRecipe.Rows.Count - 1 Then
                btnDown.Enabled = False
            Else
                btnDown.Enabled = True
            End If

            '--- 入力コンポーネントに値を設定
            txtRecipeName.Text = dgr.Cells("RecipeName").Value.ToString
            ' IndexOf returns -1 for a name that is not in the list, such as an empty slot whose
            ' DBNull reads as "", and that leaves the combo unselected.
            cmbItem1.SelectedIndex = cmbItem1.Items.IndexOf(dgr.Cells("ItemName1").Value.ToString)
            cmbItem2.SelectedIndex = cmbItem2.Items.IndexOf(dgr.Cells("ItemName2").Value.ToString)
            cmbItem3.SelectedIndex = cmbItem3.Items.IndexOf(dgr.Cells("ItemName3").Value.ToString)
            cmbItem4.SelectedIndex = cmbItem4.Items.IndexOf(dgr.Cells("ItemName4").Value.ToString)
            cmbItem5.SelectedIndex = cmbItem5.Items.IndexOf(dgr.Cells("ItemName5").Value.ToString)
            ' ToInt turns an empty or non-numeric amount into 0, so an empty slot shows 0.
            numAmount1.Value = ToInt(dgr.Cells("Amount1").Value.ToString)
            numAmount2.Value = ToInt(dgr.Cells("Amount2").Value.ToString)
            numAmount3.Value = ToInt(dgr.Cells("Amount3").Value.ToString)
            numAmount4.Value = ToInt(dgr.Cells("Amount4").Value.ToString)
            numAmount5.Value = ToInt(dgr.Cells("Amount5").Value.ToString)

        End If

    End Sub

    ''' <summary>
    ''' 追加ボタン処理
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If CheckInput() = False Then
            Exit Sub
        End If

        ' The new Id is one more than the largest Id present. For example, Ids 1, 4 and 2 give 5,
        ' and with no table GetMaxID returns 0, so the first Id is 1.
        Dim MaxId As Integer = GetMaxID()

        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
        ' On the first add with no table bound, the table is created here with string columns in
        ' the same layout that DispRecipeData produces.
        If dt Is Nothing Then
            dt = New DataTable
            dt.Columns.Add("RecipeName")
            dt.Columns.Add("Id")
            dt.Columns.Add("Order")
            dt.Columns.Add("ItemID1")
            dt.Columns.Add("ItemName1")
            dt.Columns.Add("Amount1")
            dt.Columns.Add("ItemID2")
            dt.Columns.Add("ItemName2")
            dt.Columns.Add("Amount2")
            dt.Columns.Add("ItemID3")
            dt.Columns.Add("ItemName3")
            dt.Columns.Add("Amount3")
            dt.Columns.Add("ItemID4")
            dt.Columns.Add("ItemName4")
            dt.Columns.Add("Amount4")
            dt.Columns.Add("ItemID5")
            dt.Columns.Add("ItemName5")
            dt.Columns.Add("Amount5")

        End If

        Dim NewRec As DataRow = dt.NewRow
        NewRec("RecipeName") = txtRecipeName.Text.Trim
        NewRec("Id") = (MaxId + 1).ToString
        ' Order is the 1-based position at the end of the table. For example, with three rows the
        ' new row gets "4".
        NewRec("Order") = (dt.Rows.Count + 1).ToString
        ' A slot with no item selected stays DBNull, and its amount is stored only together with
        ' an item.
        If cmbItem1.SelectedIndex > -1 Then
            NewRec("ItemID1") = GetItemIDFromName(cmbItem1.SelectedItem.ToString)
            NewRec("ItemName1") = cmbItem1.SelectedItem.ToString
            NewRec("Amount1") = numAmount1.Value.ToString
        End If

        If cmbItem2.SelectedIndex > -1 Then
            NewRec("ItemID2") = GetItemIDFromName(cmbItem2.SelectedItem.ToString)
            NewRec("ItemName2") = cmbItem2.SelectedItem.ToString
            NewRec("Amount2") = numAmount2.Value.ToString
        End If

        If cmbItem3.SelectedIndex > -1 Then
            NewRec("ItemID3") = GetItemIDFromName(cmbItem3.SelectedItem.ToString)
            NewRec("ItemName3") = cmbItem3.SelectedItem.ToString
            NewRec("Amount3") = numAmount3.Value.ToString
        End If

        If cmbItem4.SelectedIndex > -1 Then
            NewRec("ItemID4") = GetItemIDFromName(cmbItem4.SelectedItem.ToString)
            NewRec("ItemName4") = cmbItem4.SelectedItem.ToString
            NewRec("Amount4") = numAmount4.Value.ToString
        End If

        If cmbItem5.SelectedIndex > -1 Then
            NewRec("ItemID5") = GetItemIDFromName(cmbItem5.SelectedItem.ToString)
            NewRec("ItemName5") = cmbItem5.SelectedItem.ToString
            NewRec("Amount5") = numAmount5.Value.ToString
        End If

        dt.Rows.Add(NewRec)

        ' Rebinding makes the grid show the table that was just created on the first add.
        gridRecipe.DataSource = dt

        Dirty = True

    End Sub

    ''' <summary>
    ''' 更新ボタン処理
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' In edit mode CheckInput skips the selected row in its duplicate-name check, so keeping
        ' the recipe's own name passes.
        If CheckInput(True) = False Then
            Exit Sub
        End If

        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
        ' The index of the selected grid row picks the table row that is overwritten.
        Dim idx As Integer = gridRecipe.SelectedRows(0).Index
        Dim UpDate As DataRow = dt.Rows(idx)
        UpDate("RecipeName") = txtRecipeName.Text.Trim
        ' A slot with no selection is emptied (DBNull), as btnAdd_Click leaves it.
        For i As Integer = 1 To 5
            UpDate("ItemID" & i.ToString) = DBNull.Value
            UpDate("ItemName" & i.ToString) = DBNull.Value
            UpDate("Amount" & i.ToString) = DBNull.Value
        Next
        If cmbItem1.SelectedIndex > -1 Then
            UpDate("ItemID1") = GetItemIDFromName(cmbItem1.SelectedItem.ToString)
            UpDate("ItemName1") = cmbItem1.SelectedItem.ToString
            UpDate("Amount1") = numAmount1.Value.ToString
        End If

        If cmbItem2.SelectedIndex > -1 Then
            UpDate("ItemID2") = GetItemIDFromName(cmbItem2.SelectedItem.ToString)
            UpDate("ItemName2") = cmbItem2.SelectedItem.ToString
            UpDate("Amount2") = numAmount2.Value.ToString
        End If

        If cmbItem3.SelectedIndex > -1 Then
            UpDate("ItemID3") = GetItemIDFromName(cmbItem3.SelectedItem.ToString)
            UpDate("ItemName3") = cmbItem3.SelectedItem.ToString
            UpDate("Amount3") = numAmount3.Value.ToString
        End If

        If cmbItem4.SelectedIndex > -1 Then
            UpDate("ItemID4") = GetItemIDFromName(cmbItem4.SelectedItem.ToString)
            UpDate("ItemName4") = cmbItem4.SelectedItem.ToString
            UpDate("Amount4") = numAmount4.Value.ToString
        End If

        If cmbItem5.SelectedIndex > -1 Then
            UpDate("ItemID5") = GetItemIDFromName(cmbItem5.SelectedItem.ToString)
            UpDate("ItemName5") = cmbItem5.SelectedItem.ToString
            UpDate("Amount5") = numAmount5.Value.ToString
        End If

        gridRecipe.DataSource = dt

        Dirty = True

    End Sub

    ''' <summary>
    ''' 上下ボタン処理
    ''' </summary>
    ''' <remarks>1件上下入れ替えて並び順の更新</remarks>
    Private Sub btnUpDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click, btnDown.Click

        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
        Dim idx As Integer = gridRecipe.SelectedRows(0).Index
        Dim SelRow As DataRow = dt.Rows(idx)

        Dim idxUpDown As Integer = -1
        Dim UpDownRow As DataRow = Nothing

        ' The sender tells which button was clicked. SelectionChanged disables Up on the first row
        ' and Down on the last, so idxUpDown stays within the rows.
        If sender.Equals(btnUp) Then
            idxUpDown = idx - 1
        ElseIf sender.Equals(btnDown) Then
            idxUpDown = idx + 1
        Else
            Exit Sub
        End If

        UpDownRow = dt.Rows(idxUpDown)

        '--- 選択行と上下した行のデータ交換
        Dim tmpRow As DataRow = dt.NewRow
        ' The two rows swap contents through a detached scratch row. Their positions stay the same
        ' while the values move, Id included, so each recipe keeps its Id. The swapped Order
        ' values are then rewritten by RenewOrders.
        tmpRow.ItemArray = SelRow.ItemArray

        SelRow.ItemArray = UpDownRow.ItemArray
        UpDownRow.ItemArray = tmpRow.ItemArray
        tmpRow = Nothing

        ' After the swap, Order is renumbered by position. For example, moving row 2 up puts that
        ' recipe first with Order "1".
        Call RenewOrders()

        '--- 移動後の行を選択
        gridRecipe.ClearSelection()
        ' The selection follows the moved recipe to its new index. This raises SelectionChanged,
        ' which updates the button states for that position.
        gridRecipe.Rows(idxUpDown).Selected = True
        gridRecipe.CurrentCell = gridRecipe(0, idxUpDown)

        gridRecipe.Refresh()

        Dirty = True

    End Sub

    ''' <summary>
    ''' 削除ボタン処理
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        '--- 選択行を削除
        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
        Dim idx As Integer = gridRecipe.SelectedRows(0).Index
        ' With no current cell, the grid reads no cells of the row while it is removed.
        gridRecipe.CurrentCell = Nothing
        ' DataRow.Delete removes a row added since loading at once, and otherwise marks it as
        ' deleted in the table.
        dt.Rows(idx).Delete()
        gridRecipe.DataSource = dt

        Dirty = True

    End Sub

    ''' <summary>
    ''' 素材クリアボタン処理
    ''' </summary>
    ''' <remarks>選択された素材の名前と個数のクリア</remarks>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear1.Click, btnClear2.Click, btnClear3.Click, btnClear4.Click, btnClear5.Click

        ' Select Case True runs the first case whose expression is True, which is the slot of the
        ' button that was clicked.
        Select Case True
            Case sender.Equals(btnClear1)
                cmbItem1.SelectedIndex = -1
                numAmount1.Value = 0
            Case sender.Equals(btnClear2)
                cmbItem2.SelectedIndex = -1
                numAmount2.Value = 0
            Case sender.Equals(btnClear3)
                cmbItem3.SelectedIndex = -1
                numAmount3.Value = 0
            Case sender.Equals(btnClear4)
                cmbItem4.SelectedIndex = -1
                numAmount4.Value = 0
            Case sender.Equals(btnClear5)
                cmbItem5.SelectedIndex = -1
                numAmount5.Value = 0
        End Select

    End Sub

    ''' <summary>
    ''' OK and Apply share this handler, and only OK closes the form afterwards.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnApply.Click

        '--- 素材名の列を除いた内容を保存する
        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)
        ' With no recipe added yet the grid has no table, and there is nothing to save.
        If Not dt Is Nothing Then
            ' The copy keeps the bound table and its name columns untouched, so the grid still
            ' shows item names after Apply.
            Dim dtSave As DataTable = dt.Copy
            dtSave.Columns.Remove("ItemName1")
            dtSave.Columns.Remove("ItemName2")
            dtSave.Columns.Remove("ItemName3")
            dtSave.Columns.Remove("ItemName4")
            dtSave.Columns.Remove("ItemName5")

            ' Only IDs are saved, because DispRecipeData derives the names from the IDs each time
            ' the form loads.
            Call SaveXMLData(dtSave, DATATYPE.RECIPE_DATA)
            ' RecipeData gets its own copy, and the next load of this form builds the grid from
            ' it.
            RecipeData = dtSave.Copy
            Dirty = False
        End If

        '--- OKボタンが押された場合に閉じる
        If sender.Equals(btnOK) Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' キャンセルボタン処理
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        ' Add, edit, move and delete set Dirty, and saving clears it, so Cancel right after Apply
        ' closes without asking.
        If Dirty = True Then
            '--- 変更は保存せずに破棄する旨の確認メッセージを表示
            Select Case MsgBox("変更が保存されずに破棄されますがよろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "確認")
                ' Yes closes and discards the changes. No, the default button, keeps the form open
                ' with its edits.
                Case MsgBoxResult.Yes
                    Me.Close()

                Case MsgBoxResult.No
                    Exit Sub

            End Select
        Else
            '--- 変更なければ何も聞かずに閉じる
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' 素材リストを一覧データから生成
    ''' </summary>
    Private Sub BuildCombo()

        ' Every combo gets the same list in ItemData row order, so a name has the same index in
        ' all five.
        cmbItem1.Items.Clear()
        cmbItem2.Items.Clear()
        cmbItem3.Items.Clear()
        cmbItem4.Items.Clear()
        cmbItem5.Items.Clear()

        If Not ItemData Is Nothing Then
            For Each dr As DataRow In ItemData.Rows
                cmbItem1.Items.Add(dr("ItemName").ToString)
                cmbItem2.Items.Add(dr("ItemName").ToString)
                cmbItem3.Items.Add(dr("ItemName").ToString)
                cmbItem4.Items.Add(dr("ItemName").ToString)
                cmbItem5.Items.Add(dr("ItemName").ToString)
            Next
        End If

    End Sub

    ''' <summary>
    ''' レシピデータをデータグリッドに表示
    ''' </summary>
    Private Sub DispRecipeData()

        ' The work is done on a copy, so adding the name columns leaves RecipeData unchanged.
        Dim dt As DataTable = RecipeData.Copy

        '--- アイテム名称の列を追加する
        For i As Integer = 1 To 5
            dt.Columns.Add("ItemName" & i.ToString, GetType(String))
        Next

        Dim col As Integer
        For Each dr As DataRow In dt.Rows
            For col = 1 To 5
                ' A blank or DBNull ID, which reads as "", gets no name and keeps the DBNull in
                ' its name column.
                If dr("ItemID" & col.ToString).ToString.Trim <> "" Then
                    dr("ItemName" & col.ToString) = GetItemNameFromID(dr("ItemID" & col.ToString).ToString)
                End If
            Next
        Next

        Try
            gridRecipe.DataSource = dt.Copy
        Catch ex As Exception
            ' A failing bind shows the exception message.
            MsgBox(ex.Message)
            Debugger.Break()

        End Try

    End Sub

    ''' <summary>
    ''' 数値変換
    ''' </summary>
    ''' <param name="Value">変換元データ</param>
    ''' <remarks>変換できない場合0が返る</remarks>
    Private Function ToInt(ByVal Value As String) As Integer

        Dim i As Integer
        ' For example, "12" gives 12, while "", "1.5" or "abc" give 0.
        If Int32.TryParse(Value, i) Then
            Return i
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <param name="EditMode">更新時trueが指定される。重複時のインデックスを検査対象から除く。</param>
    Private Function CheckInput(Optional ByVal EditMode As Boolean = False) As Boolean

        ' Every failed check adds one line to a single message, so all problems are reported
        ' together.
        Dim bNg As Boolean = False
        Dim msg As String = ""
        Dim focusCtrl As Control = Nothing

        ' The slots are checked from 5 down to 1 and then the name, and each failure overwrites
        ' focusCtrl. Focus therefore lands on the name box if the name is blank, and otherwise on
        ' the lowest-numbered failing slot. For example, slots 2 and 4 with an amount but no item
        ' list slot 4 first and focus cmbItem2. An item with amount 0 passes.
        If cmbItem5.SelectedIndex = -1 AndAlso numAmount5.Value > 0 Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "素材5が選択されていません"
            focusCtrl = cmbItem5
        End If

        If cmbItem4.SelectedIndex = -1 AndAlso numAmount4.Value > 0 Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "素材4が選択されていません"
            focusCtrl = cmbItem4
        End If

        If cmbItem3.SelectedIndex = -1 AndAlso numAmount3.Value > 0 Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "素材3が選択されていません"
            focusCtrl = cmbItem3
        End If

        If cmbItem2.SelectedIndex = -1 AndAlso numAmount2.Value > 0 Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "素材2が選択されていません"
            focusCtrl = cmbItem2
        End If

        If cmbItem1.SelectedIndex = -1 AndAlso numAmount1.Value > 0 Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "素材1が選択されていません"
            focusCtrl = cmbItem1
        End If

        If txtRecipeName.Text.Trim = "" Then
            bNg = True
            If msg <> "" Then
                msg &= vbCrLf
            End If
            msg &= "レシピ名が入力されていません"
            focusCtrl = txtRecipeName
        End If

        '--- 既存データとの重複チェック
        Dim dr As DataGridViewRow
        ' The trimmed input is compared with each row's name. Each matching row adds a line, so
        ' two matching rows give the message twice.
        For Each dr In gridRecipe.Rows
            If EditMode = True AndAlso dr.Selected = True Then
                '--- 更新モードで対象インデックスならとばす
            Else
                If dr.Cells("RecipeName").Value.ToString = txtRecipeName.Text.Trim Then
                    bNg = True
                    If msg <> "" Then
                        msg &= vbCrLf
                    End If
                    msg &= "他と重複するレシピ名は設定できません"
                    focusCtrl = txtRecipeName
                End If
            End If
        Next

        If bNg = True Then
            MsgBox(msg, MsgBoxStyle.Exclamation, "入力エラー")
            ' focusCtrl is set wherever bNg is set, so there is always a control to focus here.
            focusCtrl.Focus()
            Return False
        End If

        Return True

    End Function


    ''' <summary>
    ''' 最大のID値を取得
    ''' </summary>
    Private Function GetMaxID() As Integer

        Dim MaxId As Integer = 0
        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)

        If dt Is Nothing Then
            Return 0
        Else
            Dim id As Integer
            For Each dr As DataRow In dt.Rows
                ' "ID" finds the "Id" column because DataTable column lookup ignores case when
                ' there is no exact match.
                id = Int32.Parse(dr("ID").ToString)
                If id > MaxId Then
                    MaxId = id
                End If
            Next

        End If

        Return MaxId

    End Function

    ''' <summary>
    ''' 並び順の純番号化（未使用の番号をなくす）
    ''' </summary>
    ''' <remarks>削除などにより抜けの出てくる並び順の番号を通し番号に変更する</remarks>
    Private Sub RenewOrders()

        Dim dt As DataTable = DirectCast(gridRecipe.DataSource, DataTable)

        Dim OrderNo As Integer = 0
        ' Rows are numbered 1 to n in table order, which closes the gaps in the order numbers.
        For Each dr As DataRow In dt.Rows
            OrderNo += 1
            dr("Order") = OrderNo.ToString
        Next

        ' Rebinding makes the grid show the new Order values.
        gridRecipe.DataSource = dt

    End Sub

End Class
