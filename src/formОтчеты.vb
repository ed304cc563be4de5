' Lists the enabled RDLC reports, shows the chosen one in ReportViewer1 with local data, and
' exports the rendered output. SetFormReport fills ReportsList, a Hashtable keyed by report ID,
' and binds the captions, sorted, to MyReportID. OpenReport looks up the entry, sets the date
' pickers, loads the embedded template and supplies "DataSet1" from LoadReportData. Subreport rows
' come through SubreportProcessing from the Dataset_Subreport cache, which OpenReport empties on
' each opening. Changes to the report list, the desk box or either date picker call OpenReport
' again, but only while the form is visible.
Imports Microsoft.Reporting.WinForms
Imports galdelix.Core
Public Class formОтчеты
    ''' <summary>
    ''' The list is built here only when it is empty, so a caller that already ran
    ''' SetFormReport(FormName, frm) before showing the form keeps its own list.
    ''' </summary>
    Private Sub formОтчеты_Load(sender As Object, e As EventArgs) Handles Me.Load
        If ReportsList.Count = 0 Then Me.SetFormReport(ReportGroup.Catalog, Nothing)
        AddHandler Me.MyReportID.SelectedIndexChanged, AddressOf MyReportID_SelectedIndexChanged
    End Sub

    Enum ReportGroup
        FormName = 1
        Catalog = 2
    End Enum
    ''' <summary>
    ''' Only entries with IsOn set and Application "Ms Rdlc" are kept. FormName keeps reports whose
    ''' FormName equals frm.Name, binds their queries to that form through Parser.FormData and makes
    ''' the last match current. Catalog keeps entries marked "Catalog" with their query text
    ''' unchanged. Any other group exits partway through the loop and leaves the combo box as it
    ''' was.
    ''' </summary>
    Public Sub SetFormReport(Optional ByVal GroupID As ReportGroup = ReportGroup.Catalog, Optional ByVal frm As Form = Nothing)
        Try
            Dim ConnectionString0 = Cash.ConnectionString()
            ' An empty connection string stops the method before any adapter or list is touched,
            ' so ReportsList keeps its previous contents.
            If ConnectionString0 = "" Then
                MsgBox("Соединение не определено!", MsgBoxStyle.OkOnly, "formОтчеты.SetFormReport")
                Exit Sub
            End If
            If Me.КАССА_названияTableAdapter.Connection Is Nothing Then
                MsgBox("Адаптер не определен: Me.КАССА_названияTableAdapter")
            Else
                Me.КАССА_названияTableAdapter.Connection.ConnectionString = ConnectionString0
            End If
            Me.КАССА_названияTableAdapter.Fill(Me.ReportsApp_DataSet.КАССА_названия)
            ' Under Mono a desk box that is already shown does not follow the list's position on its own.
            If Me.Filter_idКасса.IsHandleCreated Then Me.Filter_idКасса.SelectedIndex = Me.КАССАНазванияBindingSource.Position
            ' The list is cleared before refilling. Hashtable.Add throws on a duplicate ReportID;
            ' the Catch below then shows the error and leaves the list partly filled.
            ReportsList.Clear()

            For Each item1 In INIT.AllReports
                If item1.IsOn And item1.Application = "Ms Rdlc" Then
                    Select Case GroupID
                        Case ReportGroup.FormName
                            If item1.FormName = frm.Name Then
                                Dim Query1 = Parser.FormData(item1.ListQueries, frm)
                                ReportsList.Add(item1.ReportID, New ReportData(item1.ReportName, "-", item1.ReportTemplate, Query1))
                                ' When several reports match the form, CurrentReportID and
                                ' SelectedText end up with the last match in AllReports order.
                                CurrentReportID = item1.ReportID
                                SelectedText = item1.ReportName
                            End If
                        Case ReportGroup.Catalog
                            If item1.FormName <> "Catalog" Then Continue For
                            ReportsList.Add(item1.ReportID, New ReportData(item1.ReportName, "-", item1.ReportTemplate, item1.ListQueries))
                        Case Else
                            Exit Sub
                    End Select
                End If
            Next

            Me.MyReportID.Items.Clear()
            Dim ListRep = New List(Of CboxArray)
            For Each Item As Integer In ReportsList.Keys
                Dim item1 As ReportData = ReportsList(Item)
                ' The value is the ID as a string, which is why OpenReport assigns SelectedValue
                ' through CStr.
                ListRep.Add(New CboxArray(CStr(Item), item1.ParamCaption))
            Next
            ' The captions are sorted with culture-aware String.CompareTo, so the combo box order
            ' does not depend on the Hashtable's unordered key order.
            ListRep.Sort(Function(x As CboxArray, y As CboxArray) x.Display.CompareTo(y.Display))
            With MyReportID
                .DisplayMember = "Display"
                .ValueMember = "Value"
                .DataSource = ListRep
            End With
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly, "formОтчеты.SetFormReport")
        End Try
    End Sub

    ''' <summary>
    ''' Report ID (Integer) maps to ReportData. Reading a missing key returns Nothing instead of
    ''' throwing.
    ''' </summary>
    Public ReportsList As New Collections.Hashtable
    ''' <summary>
    ''' Holds the error text MyAdapter reported on the last GetDataset call. Any non-empty value
    ''' makes LoadReportData and LoadSubReportData return Nothing.
    ''' </summary>
    Public CurrentError1 As String = ""
    ''' <summary>
    ''' SetFormReport always passes "-" for ParamColumn. ReportFile is the embedded resource name
    ''' and ReportQuery is either SQL text or a table name.
    ''' </summary>
    Public Class ReportData
        Public ParamCaption As String
        Public ParamColumn As String
        Public ReportFile As String
        Public ReportQuery As String
        Sub New(ByVal ParamCaption1 As String, ByVal ParamColumn1 As String, ReportFile1 As String, ReportQuery1 As String)
            ParamCaption = ParamCaption1
            ParamColumn = ParamColumn1
            ReportFile = ReportFile1
            ReportQuery = ReportQuery1
        End Sub
    End Class

    ''' <summary>
    ''' Re-runs the current selection, but only while the form is visible.
    ''' </summary>
    Private Sub ComboBox_Records_SelectedIndexChanged(sender As Object, e As EventArgs)
        If Me.Visible Then MyReportID_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Function LoadReportData(ReportID As Integer) As DataTable
        Dim ds As DataSet = Nothing
        Dim SQL = ""
        Try
            Dim ReportData1 As ReportData = ReportsList(ReportID)
            SQL = ReportData1.ReportQuery
            ' A query with no " FROM" (case-insensitive) is treated as a table name and read as
            ' TableDirect. For example, "SELECT * FROM T" runs as Text.
            Dim CommandType1 = CommandType.TableDirect
            If InStr(SQL, " FROM", CompareMethod.Text) > 0 Then CommandType1 = CommandType.Text
            ' Only the "Кассовая книга" report is filtered. For desk 3 the query gets " WHERE
            ' [idКасса] = 3" followed by the date fragment from Cash.FilterDate.
            If ReportData1.ParamCaption = "Кассовая книга" Then
                ' Concatenating with "" turns a Nothing SelectedValue into "", so with no desk
                ' chosen the query runs unfiltered.
                If Filter_idКасса.SelectedValue & "" <> "" Then
                    SQL = SQL & " WHERE [idКасса] = " & CInt(Filter_idКасса.SelectedValue) & Cash.FilterDate(Filter_Date1.Value, Filter_Date2.Value)
                    Cash.РасчетСальдо(Filter_idКасса.SelectedValue)
                End If
            End If
            ds = GetDataset(SQL, CommandType1, Cash.ConnectionID())
            ' Or evaluates both operands, so a reported adapter error yields Nothing even when a
            ' DataSet came back.
            If ds Is Nothing Or CurrentError1 <> "" Then
                Return Nothing
            End If
            If ds.Tables.Count = 0 Then
                MsgBox("Нет данных. Проверьте соединение и запрос: " & SQL & "." & INIT.ErrorText, MsgBoxStyle.Critical, "Form_OpenReports.LoadForumData")
                Return Nothing
            End If
            ' Only the first table is passed to the viewer.
            LoadReportData = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Form_OpenReports.LoadForumData")
            LoadReportData = Nothing
        Finally
            If ds IsNot Nothing Then ds.Dispose()
        End Try
    End Function
    Private Sub Filter_Date1_ValueChanged(sender As Object, e As EventArgs) Handles Filter_Date1.ValueChanged
        If Me.Visible Then MyReportID_SelectedIndexChanged(Nothing, Nothing)
    End Sub
    Private Sub Filter_Date2_ValueChanged(sender As Object, e As EventArgs) Handles Filter_Date2.ValueChanged
        If Me.Visible Then MyReportID_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' MyAdapter builds the adapter, and its error text is copied to CurrentError1 before the fill.
    ''' With no adapter, the result is an empty DataSet with zero tables, which LoadReportData
    ''' reports as "Нет данных".
    ''' </summary>
    Public Function GetDataset(SQL As String,
                        Optional ByVal CommandType1 As CommandType = CommandType.Text,
                        Optional ConnectionID As Integer = 0) As DataSet

        Try
            Dim ds As New System.Data.DataSet
            Dim mdta As New MyAdapter
            Dim da1 As System.Data.Common.DbDataAdapter = mdta.GetDbDataAdapter(SQL, CommandType1, ConnectionID, True)
            CurrentError1 = mdta.CurrentError
            If da1 IsNot Nothing Then
                da1.Fill(ds)
                da1.Dispose()
            End If
            Return ds
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Caption of the last report opened, starting with the placeholder.
    ''' </summary>
    Dim SelectedText = "[Выберите отчет]"
    ''' <summary>
    ''' Stays -1 until OpenReport runs or SetFormReport(FormName) picks a report.
    ''' </summary>
    Public CurrentReportID As Integer = -1
    ''' <summary>
    ''' Both the report list and the desk box route here; the sender tells them apart.
    ''' </summary>
    Private Sub MyReportID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyReportID.SelectedIndexChanged, Filter_idКасса.SelectedIndexChanged
        If Me.Visible = False Then Exit Sub
        ' With nothing selected the value converts to 0, and OpenReport then exits. A report
        ' chosen in the list opens over all dates; a desk or date chosen keeps the pickers' dates.
        Dim id1 As Integer = MyReportID.SelectedValue
        If sender Is MyReportID Then OpenReport(id1) Else OpenReport(id1, Filter_Date1.Value, Filter_Date2.Value)
    End Sub

    ''' <summary>
    ''' Two cached slots, indexed by LoadSubReportData; slot 0 serves the cash book subreport.
    ''' </summary>
    Public Dataset_Subreport(1) As DataSet ' DataSet for Subreports

    ''' <summary>
    ''' The default midnight value is Date's minimum and means "no date given".
    ''' </summary>
    Public Sub OpenReport(ReportID As Integer, Optional Date1 As Date = #12:00:00 AM#, Optional Date2 As Date = #12:00:00 AM#)
        ' A zero ID, which is what an empty selection converts to, or a negative one, opens
        ' nothing.
        If ReportID <= 0 Then Exit Sub
        If ReportsList.Count = 0 Then Me.SetFormReport(ReportGroup.Catalog, Nothing)
        Dim ReportData1 As ReportData = ReportsList(ReportID)
        CurrentReportID = ReportID
        SelectedText = ReportData1.ParamCaption
        ' The combo box is only reassigned when it differs, so it is not set again to the value it
        ' already holds.
        If Me.MyReportID.SelectedValue <> ReportID Then
            Me.MyReportID.Text = ReportData1.ParamCaption
            Me.MyReportID.SelectedValue = CStr(ReportID)
        End If
        ' With no date given, the pickers take the earliest and latest "Дата" in "КАССА список",
        ' covering all records.
        If Date1 <= #12:00:00 AM# Then
            Me.Filter_Date1.Value = INIT.DMin("Дата", "КАССА список", Cash.ConnectionID())
        Else
            Me.Filter_Date1.Value = Date1
        End If
        If Date2 <= #12:00:00 AM# Then
            Me.Filter_Date2.Value = INIT.DMax("Дата", "КАССА список", Cash.ConnectionID())
        Else
            Me.Filter_Date2.Value = Date2
        End If

        ' Reset drops the previous report definition and its parameters before the new template is
        ' set.
        ReportViewer1.Reset()
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ReportViewer1.LocalReport.EnableHyperlinks = True

        If ReportsList.ContainsKey(ReportID) Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = ReportData1.ReportFile
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.ShowDetailedSubreportMessages = True
            If ReportData1.ParamCaption = "Техническое задание" Then
                Dim i As String
                For Each i In {"Logo_300.png", "Logo_400.png"}
                    Dim i_file As String = My.Application.Info.DirectoryPath & "\Images\" & i
                    If IO.File.Exists(i_file) Then
                        Dim pParam = New ReportParameter("Param_ImageLogo", "file://" & i_file)
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pParam})
                        Exit For
                    End If
                Next
            End If
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", LoadReportData(ReportID)))
            AddHandler ReportViewer1.LocalReport.SubreportProcessing, AddressOf Me.LocalReport_SubreportProcessing

            ' Dropping the cached subreport data makes this opening query it fresh, with the
            ' current desk and dates.
            If Dataset_Subreport(0) IsNot Nothing Then Dataset_Subreport(0).Dispose() : Dataset_Subreport(0) = Nothing
            If Dataset_Subreport(1) IsNot Nothing Then Dataset_Subreport(1).Dispose() : Dataset_Subreport(1) = Nothing
        Else
            ' An ID missing from ReportsList resets the caption to the placeholder and skips the
            ' refresh.
            MyReportID.Text = "[Выберите отчет]"
            Exit Sub
        End If
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub LocalReport_SubreportProcessing(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        ' Each subreport instance gets its first declared data source, filled by
        ' LoadSubReportData.
        e.DataSources.Add(New ReportDataSource(e.DataSourceNames(0), LoadSubReportData(e)))
    End Sub

    Private Function LoadSubReportData(e As SubreportProcessingEventArgs) As DataTable
        Dim SQL = ""
        Dim Index_Dataset = 0
        Dim RowFilter = ""
        Try
            ' Only "galdelix.Кассовая книга_sub.rdlc" is served; any other subreport receives
            ' Nothing.
            If e.ReportPath = "galdelix.Кассовая книга_sub.rdlc" Then
                SQL = "SELECT * FROM [Отчет_КассоваяКнига_qry]"
                Index_Dataset = 0
                If e.Parameters("Param_Дата").Values(0) IsNot Nothing Then
                    ' The date parameter is joined into the filter as text, so the expression
                    ' takes that value's string form.
                    RowFilter = "[Дата]=" & e.Parameters("Param_Дата").Values(0)
                End If
            Else
                Return Nothing
            End If
            ' The query runs once per opening. Each later subreport instance filters the cached
            ' table in memory.
            If Dataset_Subreport(Index_Dataset) Is Nothing Then
                Dataset_Subreport(Index_Dataset) = GetDataset(SQL, CommandType.Text, Cash.ConnectionID)
                If Dataset_Subreport(Index_Dataset) Is Nothing Or CurrentError1 <> "" Then
                    Return Nothing
                End If
            End If

            Dim Dt As DataTable = Dataset_Subreport(Index_Dataset).Tables(0)
            If RowFilter = "" Then Return Dt

            Dim selectedRows As DataRow()
            selectedRows = Dt.[Select](RowFilter)
            ' When no rows match, the whole table is returned instead of an empty one.
            If selectedRows.Length = 0 Then Return Dt

            LoadSubReportData = selectedRows.CopyToDataTable()

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Form_OpenReports.LoadForumData")
            LoadSubReportData = Nothing
        End Try

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ExportReport()
    End Sub
    Private Sub ButWord_Click(sender As Object, e As EventArgs) Handles ButWord.Click
        ExportReport("Word", "Report.Doc")
    End Sub
    Private Sub ButExcel_Click(sender As Object, e As EventArgs) Handles ButExcel.Click
        ExportReport("Excel", "Report.xls")
    End Sub

    ''' <summary>
    ''' Renders the current report in the TypeDoc format ("pdf", "Word" or "Excel") and overwrites a
    ''' file named ReportName in the temp folder. The file is then opened with xdg-open. Returns the
    ''' path, or "" after showing the error.
    ''' </summary>
    Private Function ExportReport(Optional TypeDoc As String = "pdf", Optional ReportName As String = "Report.pdf") As String
        Try
            Dim warnings As Warning() = Nothing
            Dim streamids As String() = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing
            Dim bytes As Byte() = Me.ReportViewer1.LocalReport.Render(
              TypeDoc, Nothing, mimeType, encoding, extension, streamids, warnings)

            Dim filename As String = IO.Path.Combine(IO.Path.GetTempPath, ReportName)
            Using fs As New IO.FileStream(filename, IO.FileMode.Create)
                fs.Write(bytes, 0, bytes.Length)
            End Using
            ' The path is wrapped in quotes so that spaces in the temp folder do not split it into
            ' separate arguments.
            Process.Start("xdg-open", """" & filename & """")
            Return filename
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Форма отчета")
            Return ""
        End Try

    End Function

    Public Sub ButExcelALL_Click(sender As Object, e As EventArgs)

    End Sub

End Class
