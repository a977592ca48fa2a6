' Lets the user choose up to five recipes with quantities, then lists every material they need,
' merged by item ID, with the cost of each and a grand total. On load it restores the window
' bounds from settings. It then loads the recipe and item tables into RecipeData and ItemData,
' which CalcExec later queries, and fills the five recipe combo boxes from RecipeData. The recipe
' editor dialog is followed by a rebuild of those lists. On closing, the window state is written
' back to settings.
Option Explicit On

Public Class frmMain

  '---[初期処理]---
  Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Call SetFormStat()
    RecipeData = LoadXMLData(DATATYPE.RECIPE_DATA)
    ItemData = LoadXMLData(DATATYPE.ITEM_DATA)

    Call BuildCombo()

    numAmount1.Value = 0
    numAmount2.Value = 0
    numAmount3.Value = 0
    numAmount4.Value = 0
    numAmount5.Value = 0

  End Sub

  '---[フォームのクローズイベント]---
  Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    ' Size and location are saved only for a normal window, so a maximized close keeps the last
    ' normal bounds for the next restore.
    If Me.WindowState = FormWindowState.Maximized Then
      My.Settings.Maximized = True
    Else
      My.Settings.Maximized = False
      My.Settings.Size = Me.Size
      My.Settings.Location = Me.Location
    End If

  End Sub

  '---[クリアボタンクリックイベント]---
  Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear1.Click, btnClear2.Click, btnClear3.Click, btnClear4.Click, btnClear5.Click
    ' Select Case True runs the branch whose button raised the event. An index of -1 together with
    ' an amount of 0 makes CalcExec skip that slot.
    Select Case True
      Case sender.Equals(btnClear1)
        cmbRecipe1.SelectedIndex = -1
        numAmount1.Value = 0
      Case sender.Equals(btnClear2)
        cmbRecipe2.SelectedIndex = -1
        numAmount2.Value = 0
      Case sender.Equals(btnClear3)
        cmbRecipe3.SelectedIndex = -1
        numAmount3.Value = 0
      Case sender.Equals(btnClear4)
        cmbRecipe4.SelectedIndex = -1
        numAmount4.Value = 0
      Case sender.Equals(btnClear5)
        cmbRecipe5.SelectedIndex = -1
        numAmount5.Value = 0
    End Select
  End Sub

  '---[計算クリックイベント]---
  Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

    Call CalcExec()

  End Sub

  '---[ヘルプ押下時イベント]---
  Private Sub menuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuHelp.Click

    Help.ShowHelp(Me, Application.StartupPath & "\ShpLstDqx.chm")

  End Sub

  '---[バージョン情報]---
  Private Sub menuVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuVer.Click
    frmVer.ShowDialog()
  End Sub

  '---[レシピ編集ボタンクリック]---
  Private Sub btnRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecipe.Click
    frmRecipe.ShowDialog()
    ' The lists are rebuilt after the dialog so that edited recipe names appear. Clearing the
    ' items also drops every current selection.
    frmRecipe.Dispose()
    Call BuildCombo()
  End Sub

  '---[素材データ編集ボタンクリック]---
  Private Sub btnPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrice.Click
    ' The combos are not rebuilt here because CalcExec reads ItemData afresh on each run.
    frmItem.ShowDialog()
    frmItem.Dispose()
  End Sub

  '---[フォームの状態設定]---
  Private Sub SetFormStat()

    Me.Size = My.Settings.Size
    Me.Location = My.Settings.Location

    ' Maximizing is applied after the size and location, so restoring the window returns to the
    ' saved normal bounds.
    If My.Settings.Maximized Then
      Me.WindowState = FormWindowState.Maximized
    End If

  End Sub

  '---[レシピコンボボックス構築]---
  Private Sub BuildCombo()

    Dim dRow As DataRow

    cmbRecipe1.Items.Clear()
    cmbRecipe2.Items.Clear()
    cmbRecipe3.Items.Clear()
    cmbRecipe4.Items.Clear()
    cmbRecipe5.Items.Clear()

    ' All five combos get the same names in the same order as the RecipeData rows. If nothing was
    ' loaded, they stay empty.
    If Not RecipeData Is Nothing Then
      For Each dRow In RecipeData.Rows
        cmbRecipe1.Items.Add(dRow.Item("RecipeName").ToString)
        cmbRecipe2.Items.Add(dRow.Item("RecipeName").ToString)
        cmbRecipe3.Items.Add(dRow.Item("RecipeName").ToString)
        cmbRecipe4.Items.Add(dRow.Item("RecipeName").ToString)
        cmbRecipe5.Items.Add(dRow.Item("RecipeName").ToString)
      Next
    End If

  End Sub

  '---[計算処理]---
  Private Sub CalcExec()

    Dim cmbRecipes() As ComboBox
    Dim numAmounts() As NumericUpDown
    Dim dt As DataTable
    Dim dRowsRecipe() As DataRow
    Dim dRowsResult() As DataRow
    Dim dRowResult As DataRow
    Dim dRowsItem() As DataRow
    Dim i As Integer
    Dim j As Integer
    Dim total As Integer = 0

    dt = gridResult.DataSource
    ' The grid's table is reused and emptied on later runs. On the first run it is built with six
    ' columns.
    If Not dt Is Nothing Then dt.Clear()
    If dt Is Nothing Then
      dt = New DataTable
      With dt.Columns
        .Add("ItemID", GetType(String))
        .Add("ItemName", GetType(String))
        .Add("Shop", GetType(String))
        .Add("Per", GetType(Integer))
        .Add("Amount", GetType(Integer))
        .Add("Price", GetType(Integer))
      End With
    End If

    cmbRecipes = {cmbRecipe1, cmbRecipe2, cmbRecipe3, cmbRecipe4, cmbRecipe5}
    numAmounts = {numAmount1, numAmount2, numAmount3, numAmount4, numAmount5}

    For i = 0 To 4
      ' A slot counts only with a selected recipe and a quantity above zero.
      If cmbRecipes(i).SelectedIndex > -1 AndAlso numAmounts(i).Value > 0 Then
        ' Single quotes are doubled for the filter expression, and only the first matching row is
        ' used.
        dRowsRecipe = RecipeData.Select("RecipeName = '" & cmbRecipes(i).SelectedItem.ToString.Replace("'", "''") & "'")
        For j = 1 To 5
          ' Each recipe has material slots ItemID1 to ItemID5, paired with Amount1 to Amount5. A
          ' blank ID marks an unused slot.
          If Not dRowsRecipe(0).Item("ItemID" & j.ToString) Is Nothing AndAlso Not dRowsRecipe(0).Item("ItemID" & j.ToString).ToString = "" Then

            dRowsItem = ItemData.Select("ID = '" & dRowsRecipe(0).Item("ItemID" & j.ToString).ToString & "'")
            ' A material deleted since the recipe was saved is left out, as the recipe editor shows
            ' its slot empty.
            If dRowsItem.Count = 0 Then Continue For
            ' This checks whether an earlier slot or recipe already added this material, so its
            ' row is extended rather than duplicated.
            dRowsResult = dt.Select("ItemID = '" & dRowsRecipe(0).Item("ItemID" & j.ToString).ToString & "'")

            If dRowsResult.Count > 0 Then
              ' With Per 10, slot amount 2 and quantity 3, Amount grows by 6. Price is recomputed
              ' from the new Amount, and total grows by 10*2*3=60, the same as the rise in Price.
              dRowsResult(0).Item("Amount") += Integer.Parse(dRowsRecipe(0).Item("Amount" & j.ToString).ToString) * numAmounts(i).Value
              dRowsResult(0).Item("Price") = dRowsResult(0).Item("Per") * dRowsResult(0).Item("Amount")
              total += dRowsResult(0).Item("Per") * dRowsRecipe(0).Item("Amount" & j.ToString) * numAmounts(i).Value
            Else
              dRowResult = dt.NewRow
              dRowResult.Item("ItemID") = dRowsItem(0).Item("ID").ToString
              dRowResult.Item("ItemName") = dRowsItem(0).Item("ItemName").ToString
              dRowResult.Item("Shop") = dRowsItem(0).Item("Shop").ToString
              ' Per and the slot amounts are parsed as integers, so a non-numeric value throws.
              dRowResult.Item("Per") = Integer.Parse(dRowsItem(0).Item("Per").ToString)
              dRowResult.Item("Amount") = Integer.Parse(dRowsRecipe(0).Item("Amount" & j.ToString).ToString) * numAmounts(i).Value
              dRowResult.Item("Price") = dRowResult.Item("Per") * dRowResult.Item("Amount")
              dt.Rows.Add(dRowResult)
              total += dRowResult.Item("Price")
            End If
          End If
        Next
      End If
    Next

    Me.gridResult.DataSource = dt
    ' With "#,#", 12345 shows as "12,345", and a total of 0 shows as an empty string.
    Me.txtTotal.Text = total.ToString("#,#")

  End Sub

End Class
