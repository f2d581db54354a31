' Searches one table of inscription records through eighteen text boxes and shows the matches in a
' read-only grid. At construction, each box gets an autocomplete list built from that column's
' distinct values; the values are sorted, and dataSplitforAc keeps the part after "||". On search,
' btnSearch_Click squeezes doubled spaces out of the typed text. Get_DetailBySearch then turns
' every non-empty box into one parameterised ALike clause, joined with AND, and ExecuteQuery runs
' it through the Jet OLE DB provider. Each result cell is cut by dataSplit to the part before "||"
' and copied into dtableAll, which feeds the grid. Editing any box clears the grid and resets the
' count label, so shown rows are dropped as soon as any search text changes.
Imports System.Data.OleDb
Imports System.Globalization

Public Class frmTopographicalSearch
    ''' <summary>
    ''' Rows shown in the grid. DataTable() replaces it with fresh columns on each search that finds
    ''' rows, and every search clears its rows first.
    ''' </summary>
    Dim dtableAll As New DataTable
    Dim dtwordAll As New DataTable
    ''' <summary>
    ''' Raw result of the last search, read by column name when its rows are copied into dtableAll.
    ''' </summary>
    Dim dtWordSng As New DataTable
    Dim drAll As DataRow
    ''' <summary>
    ''' Target row for the copy loop in btnSearch_Click; it is reassigned to a new dtableAll row on
    ''' each pass.
    ''' </summary>
    Dim drSng As DataRow
    ''' <summary>
    ''' Connection string used by both ExecuteQuery overloads. The data source is a bare file name,
    ''' so it is resolved relative to the process's current directory.
    ''' </summary>
    Dim cnStringAll As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=TEB.mdb;"

    ''' <summary>
    ''' One table per search box, holding that column's distinct values after sorting. dtAc1 to
    ''' dtAc18 follow the box order used in the constructor.
    ''' </summary>
    Dim dtAc1 As New DataTable
    Dim dtAc2 As New DataTable
    Dim dtAc3 As New DataTable
    Dim dtAc4 As New DataTable
    Dim dtAc5 As New DataTable
    Dim dtAc6 As New DataTable
    Dim dtAc7 As New DataTable
    Dim dtAc8 As New DataTable
    Dim dtAc9 As New DataTable
    Dim dtAc10 As New DataTable
    Dim dtAc11 As New DataTable
    Dim dtAc12 As New DataTable
    Dim dtAc13 As New DataTable
    Dim dtAc14 As New DataTable
    Dim dtAc15 As New DataTable
    Dim dtAc16 As New DataTable
    Dim dtAc17 As New DataTable
    Dim dtAc18 As New DataTable


    ''' <summary>
    ''' Controls exist only after InitializeComponent, so it must stay first. Each of the eighteen
    ''' boxes then gets a custom source filled by its matching getDataN, which costs one DISTINCT
    ''' query per box. The lists are built once here and are not refreshed while the form is open.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Suggest shows a drop-down of matching entries without completing the text in the box;
        ' CustomSource limits the entries to the collection assigned below.
        txtARE.AutoCompleteMode = AutoCompleteMode.Suggest
        txtARE.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection1 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData1(dataCollection1)
        txtARE.AutoCompleteCustomSource = dataCollection1

        txtRef1.AutoCompleteMode = AutoCompleteMode.Suggest
        txtRef1.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection2 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData2(dataCollection2)
        txtRef1.AutoCompleteCustomSource = dataCollection2

        txtRef2.AutoCompleteMode = AutoCompleteMode.Suggest
        txtRef2.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection3 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData3(dataCollection3)
        txtRef2.AutoCompleteCustomSource = dataCollection3

        txtRef3.AutoCompleteMode = AutoCompleteMode.Suggest
        txtRef3.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection4 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData4(dataCollection4)
        txtRef3.AutoCompleteCustomSource = dataCollection4

        txtRef4.AutoCompleteMode = AutoCompleteMode.Suggest
        txtRef4.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection5 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData5(dataCollection5)
        txtRef4.AutoCompleteCustomSource = dataCollection5

        txtTypofIns.AutoCompleteMode = AutoCompleteMode.Suggest
        txtTypofIns.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection6 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData6(dataCollection6)
        txtTypofIns.AutoCompleteCustomSource = dataCollection6

        txtDistrict.AutoCompleteMode = AutoCompleteMode.Suggest
        txtDistrict.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection7 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData7(dataCollection7)
        txtDistrict.AutoCompleteCustomSource = dataCollection7

        txtTaluk.AutoCompleteMode = AutoCompleteMode.Suggest
        txtTaluk.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection8 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData8(dataCollection8)
        txtTaluk.AutoCompleteCustomSource = dataCollection8

        txtPlace.AutoCompleteMode = AutoCompleteMode.Suggest
        txtPlace.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection9 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData9(dataCollection9)
        txtPlace.AutoCompleteCustomSource = dataCollection9

        txtFindPlace.AutoCompleteMode = AutoCompleteMode.Suggest
        txtFindPlace.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection10 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData10(dataCollection10)
        txtFindPlace.AutoCompleteCustomSource = dataCollection10

        txtLocation.AutoCompleteMode = AutoCompleteMode.Suggest
        txtLocation.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection11 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData11(dataCollection11)
        txtLocation.AutoCompleteCustomSource = dataCollection11

        txtDynasty.AutoCompleteMode = AutoCompleteMode.Suggest
        txtDynasty.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection12 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData12(dataCollection12)
        txtDynasty.AutoCompleteCustomSource = dataCollection12

        txtKingsName.AutoCompleteMode = AutoCompleteMode.Suggest
        txtKingsName.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection13 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData13(dataCollection13)
        txtKingsName.AutoCompleteCustomSource = dataCollection13

        txtRegnalYear.AutoCompleteMode = AutoCompleteMode.Suggest
        txtRegnalYear.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection14 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData14(dataCollection14)
        txtRegnalYear.AutoCompleteCustomSource = dataCollection14

        txtDate.AutoCompleteMode = AutoCompleteMode.Suggest
        txtDate.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection15 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData15(dataCollection15)
        txtDate.AutoCompleteCustomSource = dataCollection15

        txtLangofIns.AutoCompleteMode = AutoCompleteMode.Suggest
        txtLangofIns.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection16 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData16(dataCollection16)
        txtLangofIns.AutoCompleteCustomSource = dataCollection16

        txtScripts.AutoCompleteMode = AutoCompleteMode.Suggest
        txtScripts.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection17 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData17(dataCollection17)
        txtScripts.AutoCompleteCustomSource = dataCollection17


        txtObjTypofdon.AutoCompleteMode = AutoCompleteMode.Suggest
        txtObjTypofdon.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection18 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        getData18(dataCollection18)
        txtObjTypofdon.AutoCompleteCustomSource = dataCollection18

    End Sub

    Private Sub frmTopographicalSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turns on double buffering for the grid through reflection, because the property is not
        ' public on DataGridView; this reduces flicker when many rows are redrawn.
        DoubleBuffered(dgvAllVolumes, True)
    End Sub

    '================================Create Datatable===============================

    Private Sub DataTable()
        ' Builds a new table instead of clearing the old one, so the grid is rebound to a fresh
        ' set of columns. The column names must match the source column names exactly, because
        ' btnSearch_Click copies each cell by name on both sides. No type is given, so every
        ' column is String.
        dtableAll = New DataTable
        dtableAll.Columns.Add("ARE")
        dtableAll.Columns.Add("Reference1 (SII)")
        dtableAll.Columns.Add("Reference2 (EI) = EpigraphiaIndica")
        dtableAll.Columns.Add("Reference3 (KK or DK or KGMK, āvaṇam etc)")
        dtableAll.Columns.Add("Reference4 (TAS, IPS, etc)")
        dtableAll.Columns.Add("Type of Inscription (Stone, Hero Stone, Copper Plate)")
        dtableAll.Columns.Add("District")
        dtableAll.Columns.Add("Taluk")
        dtableAll.Columns.Add("Place (ūr)")
        dtableAll.Columns.Add("Find place")
        dtableAll.Columns.Add("Location")
        dtableAll.Columns.Add("Dynasty")
        dtableAll.Columns.Add("King's name")
        dtableAll.Columns.Add("Regnal year")
        dtableAll.Columns.Add("Date")
        dtableAll.Columns.Add("Language(s) of inscription : Tamil, Sanskrit")
        dtableAll.Columns.Add("Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha")
        dtableAll.Columns.Add("Object / Type of donation")

        ' Runs on every search that finds rows; it only sets grid-level properties, so repeating
        ' it gives the same result.
        Grid_Apperance_Con()
        dgvAllVolumes.DataSource = dtableAll
    End Sub

    '========================Appereance of Datagrid view ==========================

    Private Sub Grid_Apperance_Con()
        ' wordsearch Datagrid 
        Dim font As New Font("Tahoma", 9)
        ' Cell font for all rows; the headers get a bold version of the same face below.
        dgvAllVolumes.Font = font

        ' Assigning this style replaces the header default; the ForeColor and BackColor lines
        ' below then change that same object in place.
        Dim style As New DataGridViewCellStyle()
        style.Font = New Font("Tahoma", 9, FontStyle.Bold)
        dgvAllVolumes.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgvAllVolumes.ColumnHeadersDefaultCellStyle = style

        ' Without this, the system visual style would override the header colours set next.
        dgvAllVolumes.EnableHeadersVisualStyles = False

        dgvAllVolumes.ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
        dgvAllVolumes.ColumnHeadersDefaultCellStyle.BackColor = Color.LightGray

        '/ Style for RowHeader
        dgvAllVolumes.RowHeadersDefaultCellStyle.BackColor = Color.LightGray

        '/ Style color for rows
        dgvAllVolumes.RowsDefaultCellStyle.BackColor = Color.AliceBlue

        '/ Style for select row
        dgvAllVolumes.DefaultCellStyle.SelectionBackColor = Color.AliceBlue
        ' The selection colours equal the normal row colours, so a selected row looks the same as
        ' the others.
        dgvAllVolumes.DefaultCellStyle.SelectionForeColor = Color.Black

        dgvAllVolumes.BorderStyle = BorderStyle.Fixed3D

        '/ Row Header Hide
        dgvAllVolumes.RowHeadersVisible = False

        '/ Column Width Not Allow to User Changes 
        dgvAllVolumes.AllowUserToResizeColumns = False

        '/ Datagridview is empty then we add new row option,standly row disable
        dgvAllVolumes.AllowUserToAddRows = False

        '/Select full Row and single Row
        dgvAllVolumes.MultiSelect = False

        '/Text in the upper area 
        dgvAllVolumes.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgvAllVolumes.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        ' Row heights are fitted only to the rows on screen, which keeps autosizing cheap on long
        ' results.
        dgvAllVolumes.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
        ' The grid only displays results; its cells cannot be edited.
        dgvAllVolumes.ReadOnly = True
    End Sub

    Public Function Get_AllDetail() As DataTable
        Dim query As String = ""
        ' Reads every row and column of the source table with no filter.
        query = "SELECT * FROM AllVol_07092020;"
        Get_AllDetail = ExecuteQuery(query)
    End Function
    '============================== Mesagebox Error coding ==================================
    Public Function LogError(ByVal Ex As Exception, Optional Message As String = "") As Boolean
        ' Shows the message and the exception text in a message box and swallows any error of its
        ' own, returning True in every path.
        Try
            Dim sException As String = ""
            ' An empty Message adds no line, so only the exception text is shown.
            If Message <> "" Then sException &= Message & vbCrLf
            If (Ex IsNot Nothing) Then
                sException &= "Exception : " & Ex.Message & vbCrLf
            End If
            MsgBox(sException)
        Catch ex1 As Exception

        End Try
        Return True
    End Function

    '============================== Sql Connection =========================================
    Public Function ExecuteQuery(ByVal query As String) As DataTable
        Try
            Dim dtTable As DataTable
            ' The connection is not opened here; Fill opens it for the read and closes it again,
            ' because it was closed when Fill began.
            Dim con As OleDbConnection = New OleDbConnection(cnStringAll)

            Dim OleAdap As New OleDbDataAdapter(query, con)
            dtTable = New DataTable()
            ' Fill creates the columns from the query result, so the table takes the shape of
            ' whatever the SELECT returns.
            OleAdap.Fill(dtTable)
            dtTable.TableName = ""
            ' An empty result is returned with its schema, so callers can still sort and rename
            ' its columns.
            Return dtTable
        Catch ex As Exception
            Try
                LogError(ex, "Error in ExecuteQuery() method in DataManager. " & vbCrLf & query)
            Catch ex1 As Exception
            End Try
            ' On failure the error is shown and a table with no columns and no rows comes back
            ' instead of an exception, so callers always receive a DataTable, never Nothing.
            Return New DataTable(Nothing)
        End Try
    End Function

    ''' <summary>
    ''' Same as the other overload, but binds values as parameters. OLE DB ignores the "?" name and
    ''' binds by position, so values must be in the same order as the "?" marks in query.
    ''' Get_DetailBySearch builds both lists together to keep that order.
    ''' </summary>
    Public Function ExecuteQuery(ByVal query As String, ByVal values As List(Of String)) As DataTable
        Try
            Dim dtTable As DataTable
            Dim con As OleDbConnection = New OleDbConnection(cnStringAll)

            Dim OleAdap As New OleDbDataAdapter(query, con)
            For Each value As String In values
                OleAdap.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            dtTable = New DataTable()
            OleAdap.Fill(dtTable)
            dtTable.TableName = ""
            Return dtTable
        Catch ex As Exception
            Try
                LogError(ex, "Error in ExecuteQuery() method in DataManager. " & vbCrLf & query)
            Catch ex1 As Exception
            End Try
            Return New DataTable(Nothing)
        End Try
    End Function


    '=================================Button Method from TextBox === Start===============================

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim cVal As String = ""
        Dim cVal1 As String = ""
        Dim cVal2 As String = ""
        Dim cVal3 As String = ""
        Dim cVal4 As String = ""
        Dim cVal5 As String = ""
        Dim cVal6 As String = ""
        Dim cVal7 As String = ""
        Dim cVal8 As String = ""

        Dim Word1 As String = ""
        Dim Word2 As String = ""
        Dim Word3 As String = ""
        Dim Word4 As String = ""
        Dim Word5 As String = ""
        Dim Word6 As String = ""
        Dim Word7 As String = ""
        Dim Word8 As String = ""
        Dim Word9 As String = ""


        ' Drops the previous result rows before anything else, so a search with no matches or no
        ' input leaves no old rows in dtableAll.
        dtableAll.Rows.Clear()

        cVal = txtARE.Text
        cVal1 = txtRef1.Text
        cVal2 = txtRef2.Text
        cVal3 = txtRef3.Text
        cVal4 = txtRef4.Text
        cVal5 = txtTypofIns.Text
        cVal6 = txtDistrict.Text
        cVal7 = txtTaluk.Text
        cVal8 = txtPlace.Text
        Word1 = txtFindPlace.Text
        Word2 = txtLocation.Text
        Word3 = txtDynasty.Text
        Word4 = txtKingsName.Text
        Word5 = txtRegnalYear.Text
        Word6 = txtDate.Text
        Word7 = txtLangofIns.Text
        Word8 = txtScripts.Text
        Word9 = txtObjTypofdon.Text


        ' Emptiness is tested on the raw text, before strReplace halves doubled spaces.
        If cVal.Length > 0 Or cVal1.Length > 0 Or cVal2.Length > 0 Or cVal3.Length > 0 Or cVal4.Length > 0 Or cVal5.Length > 0 Or cVal6.Length > 0 Or cVal7.Length > 0 Or cVal8.Length > 0 Or Word1.Length > 0 Or
            Word2.Length > 0 Or Word3.Length > 0 Or Word4.Length > 0 Or Word5.Length > 0 Or Word6.Length > 0 Or Word7.Length > 0 Or Word8.Length > 0 Or Word9.Length > 0 Then

            ' strReplace never empties a non-empty string, so every box that passed the test above
            ' still adds a clause in Get_DetailBySearch.
            cVal = strReplace(cVal)
            cVal1 = strReplace(cVal1)
            cVal2 = strReplace(cVal2)
            cVal3 = strReplace(cVal3)
            cVal4 = strReplace(cVal4)
            cVal5 = strReplace(cVal5)
            cVal6 = strReplace(cVal6)
            cVal7 = strReplace(cVal7)
            cVal8 = strReplace(cVal8)
            Word1 = strReplace(Word1)
            Word2 = strReplace(Word2)
            Word3 = strReplace(Word3)
            Word4 = strReplace(Word4)
            Word5 = strReplace(Word5)
            Word6 = strReplace(Word6)
            Word7 = strReplace(Word7)
            Word8 = strReplace(Word8)
            Word9 = strReplace(Word9)


            ' The nine cVal values go to parameters Word1 to Word9, and Word1 to Word9 here go to
            ' Word10 to Word18. Each position selects one column, so this order must match the
            ' clause order in Get_DetailBySearch.
            dtWordSng = Get_DetailBySearch(cVal, cVal1, cVal2, cVal3, cVal4, cVal5, cVal6, cVal7, cVal8, Word1, Word2, Word3, Word4, Word5, Word6, Word7, Word8, Word9)

            If Not dtWordSng Is Nothing Then
                If (Not IsDBNull(dtWordSng) = True) Then
                    If dtWordSng.Rows.Count > 0 Then
                        ' dtableAll is recreated only when rows were found; otherwise it keeps the
                        ' columns of the earlier search, with its rows already cleared.
                        DataTable()
                        ' Rows are copied in the order the query returned them. No ORDER BY is
                        ' used, so the database decides that order.
                        For i = 0 To dtWordSng.Rows.Count - 1

                            drSng = dtableAll.NewRow()
                            ' Each cell is trimmed, cut to the text before the first "||" and
                            ' trimmed again; a DBNull cell becomes an empty string through
                            ' ToString. For example, "abc || xyz" is shown as "abc".
                            drSng("ARE") = dataSplit(Trim(dtWordSng.Rows(i).Item("ARE").ToString))
                            drSng("Reference1 (SII)") = dataSplit(Trim(dtWordSng.Rows(i).Item("Reference1 (SII)").ToString))
                            drSng("Reference2 (EI) = EpigraphiaIndica") = dataSplit(Trim(dtWordSng.Rows(i).Item("Reference2 (EI) = EpigraphiaIndica").ToString))
                            drSng("Reference3 (KK or DK or KGMK, āvaṇam etc)") = dataSplit(Trim(dtWordSng.Rows(i).Item("Reference3 (KK or DK or KGMK, āvaṇam etc)").ToString))
                            drSng("Reference4 (TAS, IPS, etc)") = dataSplit(Trim(dtWordSng.Rows(i).Item("Reference4 (TAS, IPS, etc)").ToString))
                            drSng("Type of Inscription (Stone, Hero Stone, Copper Plate)") = dataSplit(Trim(dtWordSng.Rows(i).Item("Type of Inscription (Stone, Hero Stone, Copper Plate)").ToString))
                            drSng("District") = dataSplit(Trim(dtWordSng.Rows(i).Item("District").ToString))
                            drSng("Taluk") = dataSplit(Trim(dtWordSng.Rows(i).Item("Taluk").ToString))
                            drSng("Place (ūr)") = dataSplit(Trim(dtWordSng.Rows(i).Item("Place (ūr)").ToString))
                            drSng("Find place") = dataSplit(Trim(dtWordSng.Rows(i).Item("Find place").ToString))
                            drSng("Location") = dataSplit(Trim(dtWordSng.Rows(i).Item("Location").ToString))
                            drSng("Dynasty") = dataSplit(Trim(dtWordSng.Rows(i).Item("Dynasty").ToString))
                            drSng("King's name") = dataSplit(Trim(dtWordSng.Rows(i).Item("King's name").ToString))
                            drSng("Regnal year") = dataSplit(Trim(dtWordSng.Rows(i).Item("Regnal year").ToString))
                            drSng("Date") = dataSplit(Trim(dtWordSng.Rows(i).Item("Date").ToString))
                            drSng("Language(s) of inscription : Tamil, Sanskrit") = dataSplit(Trim(dtWordSng.Rows(i).Item("Language(s) of inscription : Tamil, Sanskrit").ToString))
                            drSng("Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha") = dataSplit(Trim(dtWordSng.Rows(i).Item("Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha").ToString))
                            drSng("Object / Type of donation") = dataSplit(Trim(dtWordSng.Rows(i).Item("Object / Type of donation").ToString))

                            dtableAll.Rows.Add(drSng)
                        Next


                    Else
                        ' Reached when the query succeeded with zero rows, and also when it
                        ' failed, since ExecuteQuery then returns an empty table after its own
                        ' message box.
                        MessageBox.Show("No Records Found", "Topographical Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If

            If Not dtableAll Is Nothing Then
                If dtableAll.Rows.Count > 0 Then
                    ' Setting DataSource to Nothing first forces a full rebind, because dtableAll
                    ' may be the very object that is already bound.
                    dgvAllVolumes.DataSource = Nothing
                    dgvAllVolumes.DataSource = dtableAll
                    ' The integer row count is converted to text implicitly.
                    lblCountValue.Text = dtableAll.Rows.Count
                End If
            End If
            ' The grid is made visible whether or not anything matched.
            dgvAllVolumes.Visible = True
        Else
            ' Shown only when every box is empty; no database call is made in that case.
            MessageBox.Show("Enter text in any one of the field", "Topographical Search", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub


    ''' <summary>
    ''' Returns the trimmed text before the first "||", or the whole trimmed value when there is no
    ''' "||". For "abc || def || ghi" it returns "abc". Used for grid cells.
    ''' </summary>
    Public Function dataSplit(ByVal cVal As String) As String
        Dim strArry() As String
        Dim cWord1 As String = ""
        If cVal.Contains("||") Then
            strArry = cVal.Split(New String() {"||"}, StringSplitOptions.None)
            cWord1 = Trim(strArry(0))
        Else
            cWord1 = Trim(cVal)
        End If
        Return cWord1
    End Function

    ''' <summary>
    ''' Counterpart of dataSplit for autocomplete: returns the trimmed text between the first and
    ''' second "||". "abc || def || ghi" gives "def", and "abc ||" gives an empty string. Values
    ''' without "||" are returned whole and trimmed.
    ''' </summary>
    Public Function dataSplitforAc(ByVal cVal As String) As String
        Dim strArry() As String
        Dim cWord1 As String = ""
        If cVal.Contains("||") Then
            strArry = cVal.Split(New String() {"||"}, StringSplitOptions.None)
            cWord1 = Trim(strArry(1))
        Else
            cWord1 = Trim(cVal)
        End If
        Return cWord1
    End Function

    ''' <summary>
    ''' Replaces each non-overlapping pair of spaces with one, in a single pass from the left. Runs
    ''' of spaces shrink but do not always collapse: four spaces become two, and three also become
    ''' two. An empty string is returned unchanged.
    ''' </summary>
    Public Function strReplace(ByVal word As String) As String
        If word.Length > 0 Then
            If word.Contains("  ") Then word = word.Replace("  ", " ")
        End If
        Return word
    End Function


    ''' <summary>
    ''' Builds a WHERE clause with one ALike test per non-empty argument, all joined by AND, so a
    ''' row must contain every given text in its column. The % signs make each test a substring
    ''' match: "abc" is sent as "%abc%" and matches any cell containing abc. The text travels as a
    ''' parameter, not inside the SQL, so quotes in it need no escaping.
    ''' </summary>
    Public Function Get_DetailBySearch(Word1 As String, Word2 As String, Word3 As String, Word4 As String, Word5 As String, Word6 As String, Word7 As String, Word8 As String,
                                         Word9 As String, Word10 As String, Word11 As String, Word12 As String, Word13 As String, Word14 As String,
                                         Word15 As String, Word16 As String, Word17 As String, Word18 As String) As DataTable

        ' At least one argument must be non-empty, because the trimming at the end assumes a
        ' trailing " AND ".
        Dim query As String = "SELECT * FROM AllVol_07092020 WHERE ("
        Dim values As New List(Of String)

        If Word1.Length > 0 Then
            query &= "((AllVol_07092020.[ARE]) ALike ?) AND "
            values.Add("%" & Word1 & "%")
        End If

        If Word2.Length > 0 Then
            query &= "((AllVol_07092020.[Reference1 (SII)]) ALike ?) AND "
            values.Add("%" & Word2 & "%")
        End If

        If Word3.Length > 0 Then
            query &= "((AllVol_07092020.[Reference2 (EI) = EpigraphiaIndica]) ALike ?) AND "
            values.Add("%" & Word3 & "%")
        End If

        If Word4.Length > 0 Then
            query &= "((AllVol_07092020.[Reference3 (KK or DK or KGMK, āvaṇam etc)]) ALike ?) AND "
            values.Add("%" & Word4 & "%")
        End If

        If Word5.Length > 0 Then
            query &= "((AllVol_07092020.[Reference4 (TAS, IPS, etc)]) ALike ?) AND "
            values.Add("%" & Word5 & "%")
        End If

        If Word6.Length > 0 Then
            query &= "((AllVol_07092020.[Type of Inscription (Stone, Hero Stone, Copper Plate)]) ALike ?) AND "
            values.Add("%" & Word6 & "%")
        End If

        If Word7.Length > 0 Then
            query &= "((AllVol_07092020.[District]) ALike ?) AND "
            values.Add("%" & Word7 & "%")
        End If

        If Word8.Length > 0 Then
            query &= "((AllVol_07092020.[Taluk]) ALike ?) AND "
            values.Add("%" & Word8 & "%")
        End If

        If Word9.Length > 0 Then
            query &= "((AllVol_07092020.[Place (ūr)]) ALike ?) AND "
            values.Add("%" & Word9 & "%")
        End If

        If Word10.Length > 0 Then
            query &= "((AllVol_07092020.[Find place]) ALike ?) AND "
            values.Add("%" & Word10 & "%")
        End If

        If Word11.Length > 0 Then
            query &= "((AllVol_07092020.[Location]) ALike ?) AND "
            values.Add("%" & Word11 & "%")
        End If

        If Word12.Length > 0 Then
            query &= "((AllVol_07092020.[Dynasty]) ALike ?) AND "
            values.Add("%" & Word12 & "%")
        End If

        If Word13.Length > 0 Then
            query &= "((AllVol_07092020.[King's name]) ALike ?) AND "
            values.Add("%" & Word13 & "%")
        End If

        If Word14.Length > 0 Then
            query &= "((AllVol_07092020.[Regnal year]) ALike ?) AND "
            values.Add("%" & Word14 & "%")
        End If

        If Word15.Length > 0 Then
            query &= "((AllVol_07092020.[Date]) ALike ?) AND "
            values.Add("%" & Word15 & "%")
        End If

        If Word16.Length > 0 Then
            query &= "((AllVol_07092020.[Language(s) of inscription : Tamil, Sanskrit]) ALike ?) AND "
            values.Add("%" & Word16 & "%")
        End If

        If Word17.Length > 0 Then
            query &= "((AllVol_07092020.[Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha]) ALike ?) AND "
            values.Add("%" & Word17 & "%")
        End If

        If Word18.Length > 0 Then
            query &= "((AllVol_07092020.[Object / Type of donation]) ALike ?) AND "
            values.Add("%" & Word18 & "%")
        End If

        ' Removes the last "AND " (four characters) and leaves one space before the closing
        ' bracket. With only District set, the query ends "...[District]) ALike ?) );" and values
        ' holds one entry.
        query = query.Substring(0, query.Length - 4)
        query &= ");"
        ' values is passed in clause order, which is the order in which OLE DB binds the "?"
        ' marks.
        Get_DetailBySearch = ExecuteQuery(query, values)
    End Function

    '=========================================Button Clear ===============================

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Clearing a box fires its TextChanged handler, which empties the grid. The lines after
        ' this repeat that work for the case where every box was already empty, since then no
        ' event fires.
        txtARE.Text = ""
        txtRef1.Text = ""
        txtRef2.Text = ""
        txtRef3.Text = ""
        txtRef4.Text = ""
        txtTypofIns.Text = ""
        txtDistrict.Text = ""
        txtTaluk.Text = ""
        txtPlace.Text = ""
        txtFindPlace.Text = ""
        txtLocation.Text = ""
        txtDynasty.Text = ""
        txtKingsName.Text = ""
        txtRegnalYear.Text = ""
        txtDate.Text = ""
        txtLangofIns.Text = ""
        txtScripts.Text = ""
        txtObjTypofdon.Text = ""

        ' The grid is unbound before Rows.Clear, because rows cannot be removed this way from a
        ' data-bound grid.
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        ' dtableAll keeps its rows until the next search clears them.
        lblCountValue.Text = "0"
    End Sub

    '================================== AutoComplete ===================================

    Private Sub getData1(dataCollection1 As AutoCompleteStringCollection)
        ' A query error returns a table with no columns.
        dtAc1 = GetDetailToAutoComplete1()
        ' Unlike getData2 to getData18, no Locale is set here, so the sort uses the table's
        ' default culture.
        Dim dv1 As New DataView(dtAc1)
        dv1.Sort = "ARE ASC"
        ' ToTable copies the rows in view order, so the loop below reads them sorted.
        dtAc1 = dv1.ToTable()

        ' The DISTINCT query returns one column, which is read by index; a null value becomes an
        ' empty suggestion.
        For Each dr1 As DataRow In dtAc1.Rows()
            dataCollection1.Add(dataSplitforAc(dr1(0).ToString()))
        Next
    End Sub

    Private Sub getData2(dataCollection2 As AutoCompleteStringCollection)
        dtAc2 = GetDetailToAutoComplete2()
        ' The Tamil (India) culture governs string comparison for the view's sort, so it must be
        ' set before the DataView is created and sorted.
        dtAc2.Locale = New CultureInfo("ta-IN")
        Dim dv2 As New DataView(dtAc2)
        ' Sort takes a comma-separated list of column names. Spaces and brackets in a name are
        ' accepted, but a comma would split the name; that is why only names containing commas are
        ' renamed in the other getData methods.
        dv2.Sort = "Reference1 (SII) ASC"
        dtAc2 = dv2.ToTable()

        For Each dr2 As DataRow In dtAc2.Rows()
            ' Suggestions keep the order of the full source values, not of the part dataSplitforAc
            ' extracts. The list can hold repeats or empty entries when several values share that
            ' part or have nothing after "||".
            dataCollection2.Add(dataSplitforAc(dr2(0).ToString()))
        Next
    End Sub

    Private Sub getData3(dataCollection3 As AutoCompleteStringCollection)
        dtAc3 = GetDetailToAutoComplete3()
        dtAc3.Locale = New CultureInfo("ta-IN")
        Dim dv3 As New DataView(dtAc3)
        ' This name has spaces, brackets and an equals sign but no comma, and it is used in Sort
        ' as it stands.
        dv3.Sort = "Reference2 (EI) = EpigraphiaIndica ASC"
        dtAc3 = dv3.ToTable()

        For Each dr3 As DataRow In dtAc3.Rows()
            dataCollection3.Add(dataSplitforAc(dr3(0).ToString()))
        Next

    End Sub

    Private Sub getData4(dataCollection4 As AutoCompleteStringCollection)
        dtAc4 = GetDetailToAutoComplete4()
        dtAc4.Locale = New CultureInfo("ta-IN")


        'Contains Special characters ; convert special character temporarily into plain alphabets
        dtAc4.Columns("Reference3 (KK or DK or KGMK, āvaṇam etc)").ColumnName = "Reference3"
        Dim dv4 As New DataView(dtAc4)
        ' The short name has no comma, so Sort reads it as a single column.
        dv4.Sort = "Reference3 ASC"
        dtAc4 = dv4.ToTable()
        ' Restores the source name after sorting. The loop reads the column by index, so the
        ' rename does not affect the suggestions.
        dtAc4.Columns("Reference3").ColumnName = "Reference3 (KK or DK or KGMK, āvaṇam etc)"

        For Each dr4 As DataRow In dtAc4.Rows()
            dataCollection4.Add(dataSplitforAc(dr4(0).ToString()))
        Next
    End Sub

    Private Sub getData5(dataCollection5 As AutoCompleteStringCollection)
        dtAc5 = GetDetailToAutoComplete5()
        dtAc5.Locale = New CultureInfo("ta-IN")


        'Contains Special characters ; convert special character temporarily into plain alphabets
        dtAc5.Columns("Reference4 (TAS, IPS, etc)").ColumnName = "Reference4"
        Dim dv5 As New DataView(dtAc5)
        dv5.Sort = "Reference4 ASC"
        dtAc5 = dv5.ToTable()
        ' Same restore as in getData4, so the table keeps the source column name.
        dtAc5.Columns("Reference4").ColumnName = "Reference4 (TAS, IPS, etc)"

        For Each dr5 As DataRow In dtAc5.Rows()
            dataCollection5.Add(dataSplitforAc(dr5(0).ToString()))
        Next
    End Sub

    Private Sub getData6(dataCollection6 As AutoCompleteStringCollection)
        dtAc6 = GetDetailToAutoComplete6()
        dtAc6.Locale = New CultureInfo("ta-IN")


        'Contains Special characters ; convert special character temporarily into plain alphabets
        dtAc6.Columns("Type of Inscription (Stone, Hero Stone, Copper Plate)").ColumnName = "Type of Inscription"
        Dim dv6 As New DataView(dtAc6)
        ' The shortened name keeps its spaces but drops the bracketed list and its commas.
        dv6.Sort = "Type of Inscription ASC"
        dtAc6 = dv6.ToTable()
        dtAc6.Columns("Type of Inscription").ColumnName = "Type of Inscription (Stone, Hero Stone, Copper Plate)"

        For Each dr6 As DataRow In dtAc6.Rows()
            dataCollection6.Add(dataSplitforAc(dr6(0).ToString()))
        Next
    End Sub

    Private Sub getData7(dataCollection7 As AutoCompleteStringCollection)
        dtAc7 = GetDetailToAutoComplete7()
        dtAc7.Locale = New CultureInfo("ta-IN")
        Dim dv7 As New DataView(dtAc7)
        ' District has a plain name, so no rename is needed; the same holds for Taluk, Location,
        ' Dynasty and the other comma-free names below.
        dv7.Sort = "District ASC"
        dtAc7 = dv7.ToTable()

        For Each dr7 As DataRow In dtAc7.Rows()
            dataCollection7.Add(dataSplitforAc(dr7(0).ToString()))
        Next
    End Sub

    Private Sub getData8(dataCollection8 As AutoCompleteStringCollection)
        dtAc8 = GetDetailToAutoComplete8()
        dtAc8.Locale = New CultureInfo("ta-IN")
        Dim dv8 As New DataView(dtAc8)
        dv8.Sort = "Taluk ASC"
        dtAc8 = dv8.ToTable()

        For Each dr8 As DataRow In dtAc8.Rows()
            dataCollection8.Add(dataSplitforAc(dr8(0).ToString()))
        Next
    End Sub

    Private Sub getData9(dataCollection9 As AutoCompleteStringCollection)
        dtAc9 = GetDetailToAutoComplete9()
        dtAc9.Locale = New CultureInfo("ta-IN")
        Dim dv9 As New DataView(dtAc9)
        dv9.Sort = "Place (ūr) ASC"
        dtAc9 = dv9.ToTable()

        For Each dr9 As DataRow In dtAc9.Rows()
            dataCollection9.Add(dataSplitforAc(dr9(0).ToString()))
        Next
    End Sub

    Private Sub getData10(dataCollection10 As AutoCompleteStringCollection)
        dtAc10 = GetDetailToAutoComplete10()
        dtAc10.Locale = New CultureInfo("ta-IN")
        Dim dv10 As New DataView(dtAc10)
        dv10.Sort = "Find place ASC"
        dtAc10 = dv10.ToTable()

        For Each dr10 As DataRow In dtAc10.Rows()
            dataCollection10.Add(dataSplitforAc(dr10(0).ToString()))
        Next
    End Sub

    Private Sub getData11(dataCollection11 As AutoCompleteStringCollection)
        dtAc11 = GetDetailToAutoComplete11()
        dtAc11.Locale = New CultureInfo("ta-IN")
        Dim dv11 As New DataView(dtAc11)
        dv11.Sort = "Location ASC"
        dtAc11 = dv11.ToTable()

        For Each dr11 As DataRow In dtAc11.Rows()
            dataCollection11.Add(dataSplitforAc(dr11(0).ToString()))
        Next
    End Sub

    Private Sub getData12(dataCollection12 As AutoCompleteStringCollection)
        dtAc12 = GetDetailToAutoComplete12()
        dtAc12.Locale = New CultureInfo("ta-IN")
        Dim dv12 As New DataView(dtAc12)
        dv12.Sort = "Dynasty ASC"
        dtAc12 = dv12.ToTable()

        For Each dr12 As DataRow In dtAc12.Rows()
            dataCollection12.Add(dataSplitforAc(dr12(0).ToString()))
        Next
    End Sub

    Private Sub getData13(dataCollection13 As AutoCompleteStringCollection)
        dtAc13 = GetDetailToAutoComplete13()
        dtAc13.Locale = New CultureInfo("ta-IN")
        Dim dv13 As New DataView(dtAc13)
        dv13.Sort = "King's name ASC"
        dtAc13 = dv13.ToTable()

        For Each dr13 As DataRow In dtAc13.Rows()
            dataCollection13.Add(dataSplitforAc(dr13(0).ToString()))
        Next
    End Sub

    Private Sub getData14(dataCollection14 As AutoCompleteStringCollection)
        dtAc14 = GetDetailToAutoComplete14()
        dtAc14.Locale = New CultureInfo("ta-IN")
        Dim dv14 As New DataView(dtAc14)
        dv14.Sort = "Regnal year ASC"
        dtAc14 = dv14.ToTable()

        For Each dr14 As DataRow In dtAc14.Rows()
            dataCollection14.Add(dataSplitforAc(dr14(0).ToString()))
        Next
    End Sub

    Private Sub getData15(dataCollection15 As AutoCompleteStringCollection)
        dtAc15 = GetDetailToAutoComplete15()
        dtAc15.Locale = New CultureInfo("ta-IN")
        Dim dv15 As New DataView(dtAc15)
        dv15.Sort = "Date ASC"
        dtAc15 = dv15.ToTable()

        For Each dr15 As DataRow In dtAc15.Rows()
            dataCollection15.Add(dataSplitforAc(dr15(0).ToString()))
        Next
    End Sub

    Private Sub getData16(dataCollection16 As AutoCompleteStringCollection)
        dtAc16 = GetDetailToAutoComplete16()
        dtAc16.Locale = New CultureInfo("ta-IN")

        'Contains Special characters ; convert special character temporarily into plain alphabets
        dtAc16.Columns("Language(s) of inscription : Tamil, Sanskrit").ColumnName = "Languages"
        Dim dv16 As New DataView(dtAc16)
        ' The renamed column lets Sort parse a single name.
        dv16.Sort = "Languages ASC"
        dtAc16 = dv16.ToTable()
        dtAc16.Columns("Languages").ColumnName = "Language(s) of inscription : Tamil, Sanskrit"

        For Each dr16 As DataRow In dtAc16.Rows()
            dataCollection16.Add(dataSplitforAc(dr16(0).ToString()))
        Next
    End Sub

    Private Sub getData17(dataCollection17 As AutoCompleteStringCollection)
        dtAc17 = GetDetailToAutoComplete17()
        dtAc17.Locale = New CultureInfo("ta-IN")


        'Contains Special characters ; convert special character temporarily into plain alphabets
        dtAc17.Columns("Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha").ColumnName = "Scripts"
        Dim dv17 As New DataView(dtAc17)
        dv17.Sort = "Scripts ASC"
        dtAc17 = dv17.ToTable()
        ' Restores the name with its commas after the sorted copy has been made.
        dtAc17.Columns("Scripts").ColumnName = "Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha"

        For Each dr17 As DataRow In dtAc17.Rows()
            dataCollection17.Add(dataSplitforAc(dr17(0).ToString()))
        Next
    End Sub

    Private Sub getData18(dataCollection18 As AutoCompleteStringCollection)
        dtAc18 = GetDetailToAutoComplete18()
        dtAc18.Locale = New CultureInfo("ta-IN")
        Dim dv18 As New DataView(dtAc18)
        dv18.Sort = "Object / Type of donation ASC"
        dtAc18 = dv18.ToTable()

        For Each dr18 As DataRow In dtAc18.Rows()
            dataCollection18.Add(dataSplitforAc(dr18(0).ToString()))
        Next
    End Sub

    Public Function GetDetailToAutoComplete1() As DataTable
        Dim query As String = ""
        ' Each GetDetailToAutoCompleteN returns the distinct values of one column as a one-column
        ' table; on error ExecuteQuery returns a table with no columns instead.
        query = " select distinct((AllVol_07092020.[ARE]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete2() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Reference1 (SII)]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function

    Public Function GetDetailToAutoComplete3() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Reference2 (EI) = EpigraphiaIndica]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete4() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Reference3 (KK or DK or KGMK, āvaṇam etc)]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete5() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Reference4 (TAS, IPS, etc)]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete6() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Type of Inscription (Stone, Hero Stone, Copper Plate)]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete7() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[District]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete8() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Taluk]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete9() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Place (ūr)]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function

    Public Function GetDetailToAutoComplete10() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Find place]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete11() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Location]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete12() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Dynasty]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete13() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[King's name]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete14() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Regnal year]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete15() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Date]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete16() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Language(s) of inscription : Tamil, Sanskrit]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete17() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function
    Public Function GetDetailToAutoComplete18() As DataTable
        Dim query As String = ""
        query = " select distinct((AllVol_07092020.[Object / Type of donation]))  FROM AllVol_07092020"
        Return ExecuteQuery(query)
    End Function

    '========================== TextChanged clears the grid for txtbox =====================================

    Private Sub txtARE_TextChanged(sender As Object, e As EventArgs) Handles txtARE.TextChanged
        ' Any edit to this box drops the shown results and resets the count. The same four steps
        ' repeat in every TextChanged handler below, one per search box.
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        ' Rows.Clear follows the unbinding, so it runs on an unbound grid.
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtRef1_TextChanged(sender As Object, e As EventArgs) Handles txtRef1.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub
    Private Sub txtRef2_TextChanged(sender As Object, e As EventArgs) Handles txtRef2.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub
    Private Sub txtRef3_TextChanged(sender As Object, e As EventArgs) Handles txtRef3.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtRef4_TextChanged(sender As Object, e As EventArgs) Handles txtRef4.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtTypofIns_TextChanged(sender As Object, e As EventArgs) Handles txtTypofIns.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtDistrict_TextChanged(sender As Object, e As EventArgs) Handles txtDistrict.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtTaluk_TextChanged(sender As Object, e As EventArgs) Handles txtTaluk.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub


    Private Sub txtPlace_TextChanged(sender As Object, e As EventArgs) Handles txtPlace.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtFindPlace_TextChanged(sender As Object, e As EventArgs) Handles txtFindPlace.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtLocation_TextChanged(sender As Object, e As EventArgs) Handles txtLocation.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtDynasty_TextChanged(sender As Object, e As EventArgs) Handles txtDynasty.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtKingsName_TextChanged(sender As Object, e As EventArgs) Handles txtKingsName.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtRegnalYear_TextChanged(sender As Object, e As EventArgs) Handles txtRegnalYear.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub


    Private Sub txtDate_TextChanged(sender As Object, e As EventArgs) Handles txtDate.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtLangofIns_TextChanged(sender As Object, e As EventArgs) Handles txtLangofIns.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub

    Private Sub txtScripts_TextChanged(sender As Object, e As EventArgs) Handles txtScripts.TextChanged
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub


    Private Sub txtObjTypofdon_TextChanged(sender As Object, e As EventArgs) Handles txtObjTypofdon.TextChanged
        ' Last of the eighteen handlers; together they cover every search box, so no typed change
        ' leaves old rows on screen.
        dgvAllVolumes.DataSource = Nothing
        dgvAllVolumes.Refresh()
        dgvAllVolumes.Rows.Clear()
        lblCountValue.Text = "0"
    End Sub


    '==================================Datagridview Double Buffered ===========================================
    Public Shadows Shared Sub DoubleBuffered(dgv As DataGridView, setting As Boolean)
        ' Uses the grid's runtime type. The NonPublic flag finds the protected DoubleBuffered
        ' property that DataGridView inherits from Control. Declared Shared and Shadows, this
        ' method hides the form's own DoubleBuffered member and takes the grid as an argument.
        Dim dgvType As Type = dgv.GetType()
        Dim pi As System.Reflection.PropertyInfo = dgvType.GetProperty("DoubleBuffered", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        pi.SetValue(dgv, setting, Nothing)
    End Sub

End Class
