' Test helpers: each test starts from a program folder with no data files and leaves none behind,
' and acts on the modal windows (dialogs, message boxes) that the program opens.

' Parallel form tests crash in fontconfig under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>The text of the last message box answered by AnswerMessage.</summary>
    Protected LastMessage As String

    Protected Sub New()
        DeleteDataFiles()
        RecipeData = Nothing
        ItemData = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            f.Dispose()
        Next
        DeleteDataFiles()
    End Sub

    Private Shared Sub DeleteDataFiles()
        For Each name As String In {"ItemData.xml", "RecipeData.xml"}
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, name))
        Next
    End Sub

    ''' <summary>Saves three materials and two recipes, 剣 (銅×3, 鉄×1) and 盾 (鉄×2, 木材×4), as the editors save them.</summary>
    Protected Shared Sub SeedFiles()
        Dim items As New DataTable
        For Each c As String In {"Id", "Order", "ItemName", "Per", "Shop"}
            items.Columns.Add(c)
        Next
        items.Rows.Add("1", "1", "銅", "10", "店売り")
        items.Rows.Add("2", "2", "鉄", "25", "バザー")
        items.Rows.Add("3", "3", "木材", "5", "その他")
        SaveXMLData(items, DATATYPE.ITEM_DATA)

        Dim recipes As New DataTable
        recipes.Columns.Add("RecipeName")
        recipes.Columns.Add("Id")
        recipes.Columns.Add("Order")
        For i As Integer = 1 To 5
            recipes.Columns.Add("ItemID" & i)
            recipes.Columns.Add("Amount" & i)
        Next
        recipes.Rows.Add("剣", "1", "1", "1", "3", "2", "1")
        recipes.Rows.Add("盾", "2", "2", "2", "2", "3", "4")
        SaveXMLData(recipes, DATATYPE.RECIPE_DATA)
    End Sub

    ''' <summary>Shows a form as the program does and lets it finish loading.</summary>
    Protected Shared Function Shown(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Once a new modal window opens, runs act on it from the UI thread.</summary>
    Protected Shared Sub OnDialog(ByVal act As Action(Of Form))
        Dim before As Form = TopModal()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dlg As Form = TopModal()
                               If dlg Is Nothing OrElse dlg Is before Then Return
                               t.Dispose()
                               act(dlg)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next message box with the button of that text, keeping its message.</summary>
    Protected Sub AnswerMessage(ByVal button As String)
        OnDialog(Sub(box)
                     LastMessage = CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                     CType(box.Controls.Cast(Of Control).First(Function(c) c.Text = button), Button).PerformClick()
                 End Sub)
    End Sub

    Private Shared Function TopModal() As Form
        Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
    End Function

End Class
