' Runs from the folder that holds Topo.exe and the TEB.mdb made from src/TEB.sql, under a display.
' No test takes a path that shows a message box.
Public Class SearchFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, which Dispose
    ''' then releases.
    ''' </summary>
    Private ReadOnly form As New Topo.frmTopographicalSearch

    Public Sub New()
        ' Show raises the form's Load event, so whatever the form does on opening has already
        ' happened before a test reads its controls.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Field(name As String) As Object
        ' The string indexer matches a control's Name among the form's direct children only, and
        ' gives Nothing for an unknown name, so a typo shows up later as a late-bound null
        ' failure.
        Return form.Controls(name)
    End Function

    Private Function Grid() As DataGridView
        Return form.Controls("dgvAllVolumes")
    End Function

    ' Get_DetailBySearch with every word empty but the given ones, by column index.
    Private Function Search(ParamArray words() As Object) As DataTable
        ' The upper bound 17 makes 18 slots, indices 0 to 17, one per search word.
        Dim args(17) As Object
        For i As Integer = 0 To 17
            args(i) = ""
        Next
        ' The words come in index/value pairs, so Search(6, "thanj", 7, "kumba") sets args(6) and
        ' args(7); an odd count of words throws when reading words(i + 1).
        For i As Integer = 0 To words.Length - 1 Step 2
            args(words(i)) = words(i + 1)
        Next
        ' CallByName binds late, so the array is spread over the method's parameters by position.
        Return CallByName(form, "Get_DetailBySearch", CallType.Method, args)
    End Function

    <Fact>
    Public Sub OpeningFillsEachFieldsSuggestions()
        Dim districts As AutoCompleteStringCollection = Field("txtDistrict").AutoCompleteCustomSource
        Assert.Equal(3, districts.Count)
        Assert.Contains("Madurai", districts.Cast(Of String))
        Dim places As AutoCompleteStringCollection = Field("txtPlace").AutoCompleteCustomSource
        Assert.Contains("தஞ்சாவூர்", places.Cast(Of String))
        Assert.Contains("Kīḻ Moṭṭūr", places.Cast(Of String))
    End Sub

    <Fact>
    Public Sub SearchListsMatchingRowsAndTheirCount()
        Field("txtDistrict").Text = "MADU"
        Field("txtTaluk").Text = "melur"
        CType(Field("btnSearch"), Button).PerformClick()
        Assert.Equal(1, Grid().Rows.Count)
        Assert.Equal("Anaimalai", Grid().Rows(0).Cells("Place (ūr)").Value)
        Assert.Equal("1", Field("lblCountValue").Text)
    End Sub

    <Fact>
    Public Sub EditingAFieldEmptiesTheGridAndCount()
        Field("txtDistrict").Text = "thanj"
        CType(Field("btnSearch"), Button).PerformClick()
        Assert.Equal(2, Grid().Rows.Count)
        Field("txtDistrict").Text = "than"
        ' Only the text changes here, with no click, so the grid and count are emptied by the edit
        ' itself.
        Assert.Equal(0, Grid().Rows.Count)
        Assert.Equal("0", Field("lblCountValue").Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesFieldsGridAndCount()
        Field("txtDynasty").Text = "pāṇṭiya"
        Field("txtDate").Text = "CE"
        CType(Field("btnSearch"), Button).PerformClick()
        Assert.Equal("2", Field("lblCountValue").Text)
        CType(Field("btnClear"), Button).PerformClick()
        Assert.All(form.Controls.OfType(Of TextBox), Sub(box) Assert.Equal("", box.Text))
        Assert.Equal(0, Grid().Rows.Count)
        Assert.Equal("0", Field("lblCountValue").Text)
    End Sub

    <Fact>
    Public Sub GetAllDetailReturnsEveryRow()
        Assert.Equal(5, form.Get_AllDetail().Rows.Count)
    End Sub

    <Fact>
    Public Sub DetailBySearchMatchesEveryFilledFieldAsContainsInAnyCase()
        Assert.Equal(2, Search(6, "ANJAV").Rows.Count)
        Dim both = Search(6, "thanj", 7, "kumba")
        Assert.Equal("ARE 52 of 1907", Assert.Single(both.Rows)("ARE"))
        Assert.Empty(Search(6, "thanj", 11, "pallava").Rows)
        Assert.Single(Search(10, form.strReplace("headman's")).Rows)
    End Sub

    <Fact>
    Public Sub SplitsTakeThePartShownAndThePartSuggested()
        ' The part before the first " || " comes back trimmed, and dataSplitforAc returns the
        ' second part; with no separator, both return the whole value trimmed.
        Assert.Equal("A", form.dataSplit(" A || B || C"))
        Assert.Equal("B", form.dataSplitforAc("A || B || C"))
        Assert.Equal("A", form.dataSplit(" A "))
        Assert.Equal("A", form.dataSplitforAc(" A "))
    End Sub

    <Fact>
    Public Sub StrReplaceKeepsApostrophesAndHalvesDoubledSpaces()
        Assert.Equal("King's name", form.strReplace("King's name"))
        ' Each run of two spaces becomes one, so four spaces become two.
        Assert.Equal("a b  c", form.strReplace("a  b    c"))
    End Sub
End Class
