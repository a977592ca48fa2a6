Module modPublic

    ''' <summary>
    ''' レシピデータ（フォーム間で共有）
    ''' </summary>
    Public RecipeData As DataTable

    ''' <summary>
    ''' 素材データ（フォーム間で共有）
    ''' </summary>
    Public ItemData As DataTable

    ''' <summary>
    ''' 保存データの種類
    ''' </summary>
    Public Enum DATATYPE
        RECIPE_DATA
        ITEM_DATA
    End Enum

    ''' <summary>
    ''' XMLファイルからデータを読み込む
    ''' </summary>
    ''' <remarks>ファイルがなければ（初回起動時）Nothingが返る</remarks>
    Public Function LoadXMLData(ByVal DataType As DATATYPE) As DataTable

        Dim FilePath As String = GetXMLPath(DataType)
        If Not IO.File.Exists(FilePath) Then
            Return Nothing
        End If

        ' ReadXml leaves the rows in the Added state, which frmRecipe.btnDelete_Click relies on.
        Dim dt As New DataTable
        dt.ReadXml(FilePath)
        Return dt

    End Function

    ''' <summary>
    ''' データをスキーマ付きでXMLファイルに保存する
    ''' </summary>
    Public Sub SaveXMLData(ByVal dt As DataTable, ByVal DataType As DATATYPE)

        ' The editors build their first table without a name, which WriteXml refuses.
        If dt.TableName = "" Then
            dt.TableName = DataType.ToString
        End If
        dt.WriteXml(GetXMLPath(DataType), XmlWriteMode.WriteSchema)

    End Sub

    ''' <summary>
    ''' 素材名から素材IDを取得
    ''' </summary>
    Public Function GetItemIDFromName(ByVal ItemName As String) As String

        Return FindItemValue("ItemName", ItemName, "Id")

    End Function

    ''' <summary>
    ''' 素材IDから素材名を取得
    ''' </summary>
    ''' <remarks>該当がなければ""が返る</remarks>
    Public Function GetItemNameFromID(ByVal ItemID As String) As String

        Return FindItemValue("Id", ItemID, "ItemName")

    End Function

    ''' <summary>
    ''' KeyColumnがKeyである素材のResultColumnの値を取得
    ''' </summary>
    ''' <remarks>該当がなければ""が返る</remarks>
    Private Function FindItemValue(ByVal KeyColumn As String, ByVal Key As String, ByVal ResultColumn As String) As String

        If ItemData Is Nothing Then
            Return ""
        End If
        For Each dr As DataRow In ItemData.Rows
            If dr(KeyColumn).ToString = Key Then
                Return dr(ResultColumn).ToString
            End If
        Next
        Return ""

    End Function

    ''' <summary>
    ''' データ種類ごとの保存ファイル（プログラムのフォルダ）
    ''' </summary>
    Private Function GetXMLPath(ByVal DataType As DATATYPE) As String

        If DataType = DATATYPE.RECIPE_DATA Then
            Return IO.Path.Combine(Application.StartupPath, "RecipeData.xml")
        Else
            Return IO.Path.Combine(Application.StartupPath, "ItemData.xml")
        End If

    End Function

End Module
