' A user control drives a two-variable trend chart. A timer adds noisy sine samples at the current
' time, and buttons pan the time axis. Buffered points can be saved to a new Access .mdb file with
' one table VarItemN per trend variable, and those tables can be read back in place of the live
' data. X values are dates held as day counts, converted by DateToDouble and DoubleToDate. Loading
' stops the timer and clears the chart first, so history is never mixed with live points.
Imports System.Data.OleDb
Imports ZALVAREX.Win.TrendComponent
Public Class ctlTrendHistoryDataDemo

#Region "History Data Demo"
    ''' <summary>
    ''' X is the cursor's day-count position, turned back into a Date and shown with the full
    ''' date/time pattern "F". Indexes 0 and 1 are the two variables the timer feeds.
    ''' </summary>
    Private Sub Trend5_cstDataCursorChanged(ByVal X As Double) Handles Trend5.cstDataCursorChanged
        Dim YValue1, YValue2, strTime As String
        YValue1 = Format(Trend5.cstCursorValue(0), "##0.00")
        YValue2 = Format(Trend5.cstCursorValue(1), "##0.00")
        strTime = Format(DoubleToDate(X), "F")
        Trend5.DataCursorWindowtext = "X=" + strTime + ", Y1=" + YValue1 + ", Y2=" + YValue2
    End Sub
    Private Sub ctlTrendAddHistoryDataDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Samples are generated only at run time, so the designer surface stays static.
        If Me.DesignMode Then
            Timer5.Enabled = False
        Else
            Timer5.Enabled = True
        End If

        With Trend5
            ' With automatic redraw off, each handler below calls cstRedrawDynamic itself after
            ' changing data or range.
            .AutoRedraw = False
            .cstAllocateBuffer()
            .XMax = DateToDouble(Date.Now)
            ' 1/(24*60) of a day is one minute, so the first window covers the minute ending at
            ' load time.
            .XMin = .XMax - 1 / (24 * 60)
            .cstSetXDisplay(.XMin, .XMax)
            .XLabelFormat = "HH:mm:ss"
            .DataCursorWindowBackFillStartColor = Color.FromArgb(128, Color.LightYellow)
            .DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.BackGradientModeConstants.cstNoneBackGradientMode
        End With
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' The redraw right after clearing makes the empty chart visible at once.
        Trend5.cstClearAll()
        Trend5.cstRedrawDynamic()
    End Sub

    Private tickCount As Integer
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Dim v1, v2 As Single, xValue As Double
        With Trend5
            xValue = DateToDouble(Date.Now)
            ' Rnd lies in [0,1), so v1 stays in [5,10). The sine argument pi*t/52 repeats every
            ' 104 ticks.
            v1 = 5 + Math.Abs(Math.Sin(3.14159265 * tickCount / 52) * 5 * Rnd())
            ' Both variables get the same xValue, so the cursor reads matching samples at indexes
            ' 0 and 1.
            .cstAddXY(0, xValue, v1)

            ' v2 stays in [3,3.5) and its sine repeats every 64 ticks.
            v2 = 3 + Math.Abs(Math.Sin(3.14159265 * tickCount / 32) * 0.5 * Rnd())
            .cstAddXY(1, xValue, v2)

            .cstRedrawDynamic()

            tickCount = tickCount + 1
            ' Wrapping at 5000 keeps the counter bounded.
            If tickCount > 5000 Then
                tickCount = 0
            End If
        End With
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        ' The button caption names the action the next click will perform.
        Timer5.Enabled = Not Timer5.Enabled
        If Timer5.Enabled Then
            btnPause.Text = "Stop the realtime demo"
        Else
            btnPause.Text = "Run the realtime demo"
        End If
    End Sub
    Private Sub btnLoadDataFromDataBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadDataFromDatabase.Click
        Dim FileName As String
        FileName = ""
        With OpenFileDialog1
            .Title = "Open Access Database"
            .FileName = ""
            .CheckPathExists = True
            .Filter = "(Access Database)*.mdb|*.mdb"
            .FilterIndex = 1
        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileName = OpenFileDialog1.FileName
            If FileName = "" Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        With Trend5
            ' The live feed is stopped and old points are cleared first so that loaded history is
            ' not merged with live data.
            Timer5.Enabled = False
            btnPause.Text = "Run the realtime demo"
            .cstClearAll()

            ' The Finally block restores the cursor even when loading throws, and the exception
            ' still reaches the caller.
            Me.Cursor = Cursors.WaitCursor
            Try
                Call LoadDataFromDatabase(FileName)
                ' XMin and XMax were set by LoadDataFromTable from the last table read, so the
                ' view spans that variable's data.
                .cstSetXDisplay(.XMin, .XMax)
                .cstRedrawDynamic()
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End With
    End Sub
    Private Sub LoadDataFromDatabase(ByVal strFileName As String)
        Dim strCn As String
        Dim cn As OleDbConnection
        Dim i As Integer

        strCn = " Provider = Microsoft.Jet.OLEDB.4.0 ; Data Source = " + strFileName
        cn = New OleDbConnection
        cn.ConnectionString = strCn
        cn.Open()

        ' The connection is closed even if reading one table fails partway.
        Try
            ' Variable i is read from table VarItem(i+1), the same name scheme used when writing.
            For i = 0 To Trend5.Vars.Count - 1
                Call LoadDataFromTable(i, cn)
            Next
        Finally
            cn.Close()
        End Try
        cn = Nothing
    End Sub
    Private Sub LoadDataFromTable(ByVal VarID As Integer, ByVal conn As OleDbConnection)
        Dim SQLCmd As String
        Dim myOleDbDataAdapter As OleDbDataAdapter
        Dim mydataset As DataSet
        Dim i, RowCount As Integer
        Dim yValue, xValue As Double
        ' VarID 0 gives "VarItem1". The name comes only from an integer.
        SQLCmd = " SELECT * FROM VarItem" + (VarID + 1).ToString
        myOleDbDataAdapter = New OleDbDataAdapter(SQLCmd, conn)
        mydataset = New DataSet
        myOleDbDataAdapter.Fill(mydataset)
        If mydataset Is Nothing Then
            MsgBox("Can not open database")
        Else
            With Trend5
                ' The first and last rows in returned order set the range, and each table
                ' overwrites it. An empty table makes Rows(0) throw.
                .XMin = mydataset.Tables(0).Rows(0).Item("XValue")
                RowCount = mydataset.Tables(0).Rows.Count
                .XMax = mydataset.Tables(0).Rows(RowCount - 1).Item("XValue")

                With mydataset.Tables(0)
                    For i = 0 To RowCount - 1
                        ' Item returns an Object, which is implicitly converted to Double here.
                        yValue = .Rows(i).Item("YValue")
                        xValue = .Rows(i).Item("XValue")
                        Trend5.cstAddXY(VarID, xValue, yValue)
                    Next
                End With
            End With
            mydataset.Dispose()
            mydataset = Nothing
        End If
    End Sub

    Private Sub btnWriteDataToDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteDataToDatabase.Click
        Dim FileName As String
        ' Both variables must hold at least one buffered point before saving. Or evaluates both
        ' sides.
        If Trend5.Vars(0).CurrentBufIndex = 0 Or Trend5.Vars(1).CurrentBufIndex = 0 Then
            MsgBox("no data in buffer for one of the variables")
            Exit Sub
        End If
        FileName = ""

        With SaveFileDialog1
            .AddExtension = True
            .DefaultExt = "mdb"
            .CheckPathExists = True
            .Filter = "(Access Database)*.mdb|*.mdb"
            .OverwritePrompt = True
            .FilterIndex = 1
        End With
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileName = SaveFileDialog1.FileName
            If FileName = "" Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        ' The user already confirmed overwriting in the dialog. Deleting the file lets the
        ' database be built fresh with empty tables.
        If System.IO.File.Exists(FileName) Then
            System.IO.File.Delete(FileName)
        End If
        ' The trailing ";" separates the path from "Jet OLEDB:Engine Type=5", which CreateAccessDB
        ' appends. WriteDatabase gets the bare path.
        Call CreateAccessDB(FileName + ";")
        Call WriteDatabase(FileName)

    End Sub
    Private Sub CreateAccessDB(ByVal MDBFilePath As String)

        Dim cat As New ADOX.Catalog
        cat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                  MDBFilePath & "Jet OLEDB:Engine Type=5")
        Dim i As Integer
        ' Tables VarItem1..VarItemN match the names that WriteTable and LoadDataFromTable derive
        ' from VarID+1.
        For i = 1 To Trend5.Vars.Count
            CreateTable("VarItem" + i.ToString, cat)
        Next
        cat = Nothing
    End Sub
    ''' <summary>
    ''' Each table gets three columns: integer ID plus double YValue and XValue. No key or index is
    ''' defined.
    ''' </summary>
    Private Sub CreateTable(ByVal strTableName As String, ByVal cat As ADOX.Catalog)
        Dim t As New ADOX.TableClass
        t.ParentCatalog = cat
        t.Name = strTableName

        Dim c As New ADOX.ColumnClass
        c.ParentCatalog = cat
        c.Type = ADOX.DataTypeEnum.adInteger
        c.Name = "ID"
        t.Columns.Append(c, ADOX.DataTypeEnum.adInteger, 0)
        c = Nothing

        Dim c1 As New ADOX.ColumnClass
        c1.ParentCatalog = cat
        c1.Name = "YValue"
        t.Columns.Append(c1, ADOX.DataTypeEnum.adDouble, 0)
        c1 = Nothing

        Dim c2 As New ADOX.ColumnClass
        c2.ParentCatalog = cat
        c2.Name = "XValue"
        t.Columns.Append(c2, ADOX.DataTypeEnum.adDouble, 0)
        c2 = Nothing

        ' The table is appended to the catalog only after all its columns exist.
        cat.Tables.Append(t)
        t = Nothing

    End Sub
    Private Sub WriteDatabase(ByVal strFileName As String)
        Dim strCn As String
        Dim cn As OleDbConnection
        Dim i As Integer

        strCn = " Provider = Microsoft.Jet.OLEDB.4.0 ; Data Source = " + strFileName
        cn = New OleDbConnection(strCn)
        cn.Open()
        For i = 0 To Trend5.Vars.Count - 1
            Call WriteTable(i, cn)
        Next
        cn.Close()
        cn = Nothing
    End Sub
    Private Sub WriteTable(ByVal VarID As Integer, ByVal conn As OleDbConnection)
        Dim comm As New OleDbCommand
        Dim YValue As Double
        Dim XValue As Double
        Dim TableName, strCommText As String
        With comm
            ' A variable with no buffered points leaves its table empty.
            If Trend5.Vars(VarID).CurrentBufIndex = 0 Then Exit Sub
            .Connection = conn
            TableName = "VarItem" + (VarID + 1).ToString
            Dim k, pNum As Integer
            pNum = Trend5.Vars(VarID).CurrentBufIndex
            ' Buffer positions 1..CurrentBufIndex are read. k is also stored as ID, so rows are
            ' numbered 1..pNum.
            For k = 1 To pNum
                Trend5.cstGetXYValueFromBuf(VarID, k, XValue, YValue)
                ' OleDb binds "?" placeholders by position, so parameters must be added in column
                ' order. Clearing each pass keeps exactly three bound.
                strCommText = "INSERT INTO " + TableName + " (ID,YValue,XValue) VALUES(?,?,?)"
                .CommandText = strCommText
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID", k)
                .Parameters.AddWithValue("@YValue", YValue)
                .Parameters.AddWithValue("@XValue", XValue)
                .ExecuteNonQuery()
            Next
            .Dispose()
        End With
    End Sub
    Private Function DateToDouble(ByVal dt As Date) As Double
        Dim t As TimeSpan
        ' Days are counted from noon 1899-12-30, then 0.5 is added, giving days since that
        ' midnight. For example, 1899-12-31 06:00 gives 0.75 days, which becomes 1.25.
        t = New TimeSpan(dt.Ticks - New Date(1899, 12, 30, 12, 0, 0).Ticks)
        With t
            Return (.TotalDays) + 0.5
        End With
    End Function

    ''' <summary>
    ''' This is the inverse of DateToDouble: 1.25 becomes noon plus 0.75 days, which is 1899-12-31
    ''' 06:00.
    ''' </summary>
    Private Function DoubleToDate(ByVal dt As Double) As Date
        Dim dd As New Date(1899, 12, 30, 12, 0, 0)
        With dd
            Return .AddDays(dt - 0.5)
        End With
    End Function
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        With Trend5
            ' 1/(12*24*60) of a day is 5 seconds. The left edge moves 5 s earlier and XMax stays
            ' put.
            .XMin = .XMin - 1 / (12 * 24 * 60)
            .cstSetXDisplay(.XMin, .XMax)
            .cstRedrawDynamic()
        End With
    End Sub

    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        With Trend5
            ' Widens the view by 5 seconds on the right and leaves XMin unchanged.
            .XMax = .XMax + 1 / (12 * 24 * 60)
            .cstSetXDisplay(.XMin, .XMax)
            .cstRedrawDynamic()
        End With
    End Sub

#End Region


End Class
