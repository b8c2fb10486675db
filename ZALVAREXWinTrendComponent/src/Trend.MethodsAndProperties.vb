' Methods for the Trend control that add X/Y samples to ring buffers kept per variable, clear or
' trim those buffers, read samples back and work out the value under the data cursor, followed by
' the appearance and X-axis properties. Each add or clear method checks the variable index and the
' buffer, writes through SaveDataToBuf or MyClearVar, rebuilds statistics when m_StatEnabled is
' set, updates the X display unless paused, and repaints through cstRedrawDynamic only under
' m_AutoRedraw. Samples live in mi_XDataBuf and mi_YDataBuf, indexed as (slot, variable), and each
' variable's ring index and full flag sit on its m_Vars entry. Property setters share one pattern:
' an unchanged value returns early, an out-of-range value is dropped without error, and DrawGraph
' repaints under AutoRedraw.
#Region "Imports"

Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
#End Region

Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Repaints only the moving part of the chart. The static layer is copied into m_Image first,
    ''' then tracks and the optional glass effect are drawn over it, and m_Image is copied to the
    ''' control's surface last. The method does nothing until both m_Image and mi_StaticImage exist.
    ''' </summary>
    Sub cstRedrawDynamic()
        If m_Image Is Nothing Then Exit Sub
        If mi_StaticImage Is Nothing Then Exit Sub
        Dim g As Graphics = Graphics.FromImage(m_Image)
        ' Smoothing is switched on for this graphics object before drawing, so the dynamic layer
        ' is anti-aliased whatever the GraphicSmooth setting is.
        SetGraphicSmooth(g, True)
        ' Copying the static image first wipes the previous dynamic drawing, so old curves never
        ' build up across repaints.
        g.DrawImage(mi_StaticImage, 0, 0)
        If m_Tracks.Count > 0 Then Me.DrawDynamic(g)
        ' Effect is limited to 0 or 1 by its property, so the glass effect is drawn exactly when
        ' Effect is 1, and it is drawn on top of the curves.
        If m_Effect > 0 Then Me.DrawBackGlassEffect(g)
        g.Dispose()
        ' The image graphics is disposed before MakeDataCursorImage runs and before the screen
        ' graphics is made, so only one graphics object is open at a time.
        g = Nothing
        ' Draw Cursor
        If m_DataCursorMode > 0 Then Me.MakeDataCursorImage()

        ' The finished buffer is copied to the screen in a single DrawImage call rather than
        ' drawing each layer onto the visible surface.
        g = Me.CreateGraphics
        g.DrawImage(m_Image, 0, 0)
        g.Dispose()
        g = Nothing
    End Sub

    ''' <summary>
    ''' Returns the Y value of one variable at the data cursor's X. Any early exit or runtime error
    ''' returns 0, the default for Double. When data cursor mode is 1 the value is interpolated
    ''' between the sample found by GetIndexByCursorX and its neighbour on the cursor's side. In any
    ''' other non-zero mode that sample's Y is returned as it is.
    ''' </summary>
    Function cstCursorValue(ByVal nVarID As Integer) As Double
        Dim nResult As Double
        Dim nIndex As Integer
        Dim nX As Double
        Dim nY As Double
        Dim nCursorY As Double
        On Error GoTo ERROR_

        If m_DataCursorMode = 0 Then Exit Function
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Function
        If mi_YDataBuf Is Nothing Then Exit Function
        ' DoT2 acts as a further gate, and when it is false the result is 0.
        If DoT2() = False Then Exit Function
        nIndex = GetIndexByCursorX(m_DataCursorX, nVarID)

        ' A scale with DataType other than 0 is handled in log10 space, so interpolation is linear
        ' in the log domain and the result is raised back to a power of 10 at the end.
        If Me.m_Tracks.Item(Me.m_Vars.Item(nVarID).TrackID).Scales.Item(Me.m_Vars.Item(nVarID).ScaleID).DataType = 0 Then
            nY = mi_YDataBuf(nIndex, nVarID)
        Else
            nY = MyLog10(mi_YDataBuf(nIndex, nVarID))
        End If

        ' mi_DataCursorX is stored in the same space as nX, log10 when XDataType is non-zero, so
        ' the comparisons and slopes below compare like with like.
        If m_XDataType = 0 Then
            nX = mi_XDataBuf(nIndex, nVarID)
            mi_DataCursorX = m_DataCursorX
        Else
            nX = MyLog10(mi_XDataBuf(nIndex, nVarID))
            mi_DataCursorX = MyLog10(m_DataCursorX)
        End If
        If m_DataCursorMode = 1 Then
            ' Cursor before the first sample or past the latest one has no neighbour on that side,
            ' so the nearest sample is held instead of extrapolating. In a full ring the first
            ' sample is the oldest one, in the slot after the latest.
            Dim nFirstIndex As Integer = 0
            If m_Vars(nVarID).m_IsBufferFull Then nFirstIndex = m_Vars(nVarID).m_BufIndex Mod m_BufferSize
            If (nIndex = nFirstIndex And mi_DataCursorX < nX) Then
                nCursorY = nY
            ElseIf (nIndex = GetDispLatestBufIndex(nVarID) And mi_DataCursorX > nX) Then
                nCursorY = nY
            ElseIf (mi_DataCursorX = nX) Then
                nCursorY = nY
            Else
                ' The neighbour is the next slot when the cursor is right of the sample and the
                ' previous slot when it is left. Both wrap around the ring, so slot 0's previous
                ' slot is m_BufferSize - 1.
                Dim nIndex2 As Integer
                If mi_DataCursorX > nX Then
                    nIndex2 = nIndex + 1
                    If nIndex2 > m_BufferSize - 1 Then nIndex2 = 0
                Else
                    nIndex2 = nIndex - 1
                    If nIndex2 < 0 Then nIndex2 = m_BufferSize - 1
                End If
                Dim nY2 As Double
                Dim nX2 As Double
                If Me.m_Tracks.Item(Me.m_Vars.Item(nVarID).TrackID).Scales.Item(Me.m_Vars.Item(nVarID).ScaleID).DataType = 0 Then
                    nY2 = mi_YDataBuf(nIndex2, nVarID)
                Else
                    nY2 = MyLog10(mi_YDataBuf(nIndex2, nVarID))
                End If
                If m_XDataType = 0 Then
                    nX2 = mi_XDataBuf(nIndex2, nVarID)
                Else
                    nX2 = MyLog10(mi_XDataBuf(nIndex2, nVarID))
                End If
                Select Case m_Vars.Item(nVarID).GraphType
                    Case 0
                        ' Two samples at the same X would give a division by zero, so the nearer
                        ' sample is held instead.
                        If nX2 = nX Then
                            nCursorY = nY
                        Else
                            ' Linear interpolation. For example nX=2, nY=10, nX2=4, nY2=20 and a
                            ' cursor at 3 give 10 + 1*10/2 = 15. On a log scale, Y values 10 and
                            ' 1000 become 1 and 3, a cursor halfway gives 2, and the result is
                            ' 10^2 = 100.
                            nCursorY = nY + (mi_DataCursorX - nX) * (nY2 - nY) / (nX2 - nX)
                        End If
                    Case 1, 2 ' stair
                        ' Stair graphs hold a value until the next sample. Right of the sample its
                        ' own Y is shown, and left of it the previous sample's Y (nY2) is shown.
                        If mi_DataCursorX > nX Then
                            nCursorY = nY
                        Else
                            nCursorY = nY2
                        End If
                    Case 3 ' bar
                        nCursorY = nY
                End Select
            End If
        Else
            nCursorY = nY
        End If

        ' Undoes the log10 taken earlier, so the caller always gets a value in data units. A
        ' GraphType outside 0 to 3 leaves nCursorY at 0, which returns 0 on a linear scale or 1 on
        ' a log scale.
        If Me.m_Tracks.Item(Me.m_Vars.Item(nVarID).TrackID).Scales.Item(Me.m_Vars.Item(nVarID).ScaleID).DataType > 0 Then
            nResult = Math.Pow(10, nCursorY)
        Else
            nResult = nCursorY
        End If
        Return nResult
        Exit Function
ERROR_:
    End Function

    ''' <summary>
    ''' Adds one Y sample whose X is generated. LastX is advanced by DeltaX before saving, so with
    ''' LastX 0 and DeltaX 0.5 the samples land at X 0.5, 1.0, 1.5 and so on. Returns 1 on success
    ''' and 0 when the index is invalid, there is no buffer or an error occurs.
    ''' </summary>
    Function cstAddY(ByVal nVarID As Integer, ByVal nYValue As Double) As Integer
        On Error GoTo ERROR_
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Function
        ' Check Buffer
        If mi_YDataBuf Is Nothing Then Exit Function
        ' Add Data to Buffer
        m_Vars.Item(nVarID).LastX += m_Vars.Item(nVarID).DeltaX
        SaveDataToBuf(nVarID, m_Vars.Item(nVarID).LastX, nYValue)
        ' Statistics are recomputed over the whole buffer of this variable on every add, so their
        ' cost grows with BufferSize.
        If m_StatEnabled Then GetFullStatistic(nVarID)
        ' Update Xdisplay
        If m_Pause = False Then SetUpdateXDisplay()
        ' Redraw Dynamic
        If m_AutoRedraw Then cstRedrawDynamic()
        Return 1
        Exit Function
ERROR_:
    End Function

    ''' <summary>
    ''' Adds a batch of generated-X samples in array order from LBound to UBound, each advancing
    ''' LastX by DeltaX. Statistics, the X display update and the repaint run once after the loop
    ''' rather than once per element. An empty array saves nothing but still runs those steps and
    ''' returns 1.
    ''' </summary>
    Function cstAddYArray(ByVal nVarID As Integer, ByRef nYArray() As Double) As Integer
        On Error GoTo ERROR_
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Function
        ' Check Buffer
        If mi_YDataBuf Is Nothing Then Exit Function
        ' Add Data To Buffer
        Dim nLbound As Integer
        Dim nUbound As Integer
        Dim j As Integer
        nLbound = LBound(nYArray)
        nUbound = UBound(nYArray)
        For j = nLbound To nUbound
            m_Vars.Item(nVarID).LastX += m_Vars.Item(nVarID).DeltaX
            SaveDataToBuf(nVarID, m_Vars.Item(nVarID).LastX, nYArray(j))
        Next
        If m_StatEnabled Then GetFullStatistic(nVarID)
        ' Update XDisplay
        If m_Pause = False Then SetUpdateXDisplay()
        ' Redraw Dynamic
        If m_AutoRedraw Then cstRedrawDynamic()
        Return 1
        Exit Function
ERROR_:
    End Function

    Function cstAddXY(ByVal nVarID As Integer, ByVal nXData As Double, ByVal nYData As Double) As Integer
        On Error GoTo ERROR_
        If (nVarID < 0 Or nVarID > m_Vars.Count - 1) Then Exit Function
        ' Check Buffer
        If mi_YDataBuf Is Nothing Then Exit Function
        ' Add Data to Buffer
        SaveDataToBuf(nVarID, nXData, nYData)
        If m_StatEnabled Then GetFullStatistic(nVarID)
        ' Update Xdisplay
        If m_Pause = False Then SetUpdateXDisplay()
        ' Redraw Dynamic
        If m_AutoRedraw Then cstRedrawDynamic()
        Return 1
        Exit Function
ERROR_:
    End Function

    ''' <summary>
    ''' Adds explicit X/Y pairs from a two-row array. Row 0 holds X, row 1 holds Y, and the second
    ''' dimension runs over samples, so nXYArray(0, i) and nXYArray(1, i) form one point. LastX is
    ''' not touched, unlike the Y-only adders. Returns 0 on an invalid index, a missing buffer or an
    ''' error.
    ''' </summary>
    Function cstAddXYArray(ByVal nVarID As Integer, ByRef nXYArray(,) As Double) As Integer
        On Error GoTo ERROR_
        Dim Lbound_i As Integer
        Dim Ubound_i As Integer
        Dim i As Integer
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Function
        ' Check Buffer
        If mi_YDataBuf Is Nothing Then Exit Function
        ' Add Data To Buffer
        Lbound_i = LBound(nXYArray, 2)
        Ubound_i = UBound(nXYArray, 2)
        For i = Lbound_i To Ubound_i
            SaveDataToBuf(nVarID, nXYArray(0, i), nXYArray(1, i))
        Next
        If m_StatEnabled Then GetFullStatistic(nVarID)
        ' Update XDisplay
        If m_Pause = False Then SetUpdateXDisplay()
        ' ReDraw Dynamic
        If m_AutoRedraw Then cstRedrawDynamic()
        Return 1
        Exit Function
ERROR_:
        Return 0
    End Function

    ''' <summary>
    ''' Clears every variable's buffer and repaints under AutoRedraw. Unlike cstClearVariable it
    ''' does not check that a buffer exists before clearing.
    ''' </summary>
    Sub cstClearAll()
        ClearAllBuf()
        If m_AutoRedraw Then cstRedrawDynamic()
    End Sub

    Sub cstClearVariable(ByVal nVarID As Integer)
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Sub
        If mi_YDataBuf Is Nothing Then Exit Sub
        ' Clear V Buffer
        MyClearVar(nVarID)
        If m_AutoRedraw Then cstRedrawDynamic()
    End Sub

    ''' <summary>
    ''' Zeroes this variable's column in both buffers, its overall and visible statistics, and its
    ''' full flag and ring index, so the next save starts again at slot 0. LastX is left alone, so
    ''' cstAddY continues X from where it stopped before the clear.
    ''' </summary>
    Private Sub MyClearVar(ByVal nVarID As Integer)
        Dim i As Integer
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Exit Sub
        For i = 0 To m_BufferSize - 1
            mi_YDataBuf(i, nVarID) = 0
            mi_XDataBuf(i, nVarID) = 0
        Next
        m_Vars.Item(nVarID).m_StatAvg = 0
        m_Vars.Item(nVarID).m_StatMax = 0
        m_Vars.Item(nVarID).m_StatMin = 0
        m_Vars.Item(nVarID).m_StatMaxToX = 0
        m_Vars.Item(nVarID).m_StatMinToX = 0

        m_Vars.Item(nVarID).m_StatVisibleAvg = 0
        m_Vars.Item(nVarID).m_StatVisibleMax = 0
        m_Vars.Item(nVarID).m_StatVisibleMin = 0

        m_Vars.Item(nVarID).m_IsBufferFull = False
        m_Vars.Item(nVarID).m_BufIndex = 0
    End Sub

    ''' <summary>
    ''' Clears every variable whose TrackID matches, then repaints once. A track with no variables
    ''' only triggers the repaint.
    ''' </summary>
    Sub cstClearTrack(ByVal nTrackID As Integer)
        Dim i As Integer
        If (nTrackID < 0 Or nTrackID > m_Tracks.Count - 1) Then Exit Sub
        If mi_YDataBuf Is Nothing Then Exit Sub
        ' deal with track buffer
        For i = 0 To m_Vars.Count - 1
            If m_Vars.Item(i).TrackID = nTrackID Then
                MyClearVar(i)
            End If
        Next
        If m_AutoRedraw Then cstRedrawDynamic()
    End Sub

    ''' <summary>
    ''' Keeps samples with X at or below X and drops the rest for every variable. The latest index
    ''' of each variable is read before ClearAllBuf resets it. The kept samples are then re-added
    ''' from oldest to latest and statistics are rebuilt. An X outside XMin to XMax does nothing.
    ''' </summary>
    Sub cstClearAfter(ByVal X As Double)
        On Error GoTo ERROR_
        If X < m_XMin Or X > m_XMax Then Exit Sub
        If mi_YDataBuf Is Nothing Then Exit Sub

        ' nIndex holds each variable's latest slot and nCount holds how many slots contain data:
        ' latest + 1 before the ring fills, or m_BufferSize once it is full.
        Dim i As Integer, j As Integer, k As Integer, nIndex() As Integer, nCount() As Integer
        Dim nOldXBuf(,) As Double, nOldYBuf(,) As Double

        nOldXBuf = mi_XDataBuf
        nOldYBuf = mi_YDataBuf
        ReDim nIndex(m_Vars.Count - 1)
        ReDim nCount(m_Vars.Count - 1)
        For i = 0 To m_Vars.Count - 1
            nIndex(i) = GetDispLatestBufIndex(i)
            nCount(i) = nIndex(i) + 1
            If m_Vars.Item(i).m_IsBufferFull Then nCount(i) = m_BufferSize
        Next
        ' Both counts are taken above, before this reset, because ClearAllBuf resets the ring
        ' state they are read from.
        ClearAllBuf()
        For i = 0 To m_Vars.Count - 1
            For j = 0 To nCount(i) - 1
                ' Walks from the oldest to the latest sample. With BufferSize 5, a full ring and
                ' the latest slot 1, nCount is 5 and k runs -3..1, which wraps to 2, 3, 4, 0, 1.
                ' Re-adding in this order keeps the X order of the kept samples.
                k = nIndex(i) - nCount(i) + 1 + j
                If k < 0 Then k += m_BufferSize
                If nOldXBuf(k, i) <= X Then SaveDataToBuf(i, nOldXBuf(k, i), nOldYBuf(k, i))
            Next
            If m_StatEnabled Then GetFullStatistic(i)
        Next
        If m_AutoRedraw Then cstRedrawDynamic()
        Exit Sub
ERROR_:
    End Sub

    ''' <summary>
    ''' Mirror of cstClearAfter: keeps the samples whose X is at or above X, re-adds them from
    ''' oldest to latest and rebuilds statistics. An X outside XMin to XMax leaves the data
    ''' unchanged.
    ''' </summary>
    Sub cstClearBefore(ByVal X As Double)
        On Error GoTo ERROR_
        Dim i As Integer, j As Integer, k As Integer, nIndex() As Integer, nCount() As Integer
        Dim nOldXBuf(,) As Double, nOldYBuf(,) As Double

        If X < m_XMin Or X > m_XMax Then Exit Sub
        If mi_YDataBuf Is Nothing Then Exit Sub

        nOldXBuf = mi_XDataBuf
        nOldYBuf = mi_YDataBuf
        ReDim nIndex(m_Vars.Count - 1)
        ReDim nCount(m_Vars.Count - 1)
        For i = 0 To m_Vars.Count - 1
            nIndex(i) = GetDispLatestBufIndex(i)
            nCount(i) = nIndex(i) + 1
            If m_Vars.Item(i).m_IsBufferFull Then nCount(i) = m_BufferSize
        Next
        ClearAllBuf()
        For i = 0 To m_Vars.Count - 1
            For j = 0 To nCount(i) - 1
                k = nIndex(i) - nCount(i) + 1 + j
                If k < 0 Then k += m_BufferSize
                ' Samples exactly at X are kept, because the test uses >=.
                If nOldXBuf(k, i) >= X Then SaveDataToBuf(i, nOldXBuf(k, i), nOldYBuf(k, i))
            Next
            If m_StatEnabled Then GetFullStatistic(i)
        Next
        If m_AutoRedraw Then cstRedrawDynamic()
        Exit Sub
ERROR_:
    End Sub

    ''' <summary>
    ''' Sets the visible X window after checking that min &lt;= max and that both lie within XMin to
    ''' XMax. It returns 0 and changes nothing when the check fails. Unlike the XDisplayMin and
    ''' XDisplayMax properties it only updates the slider and never calls DrawGraph.
    ''' </summary>
    Function cstSetXDisplay(ByVal nDisplayMin As Double, ByVal nDisplayMax As Double) As Integer
        ' Check Valid
        If nDisplayMin > nDisplayMax Or nDisplayMin < m_XMin Or nDisplayMax > m_XMax Then Return 0
        m_XDisplayMin = nDisplayMin
        ' Set
        m_XDisplayMax = nDisplayMax
        SetXDisplaySld()
        Return 1
    End Function

    ''' <summary>
    ''' Reads a sample by 1-based position, where 1 is the oldest sample and BufferSize is the
    ''' newest once the ring is full. X and Y are returned through the ByRef arguments with a result
    ''' of 1, and 0 is returned for an invalid index or position.
    ''' </summary>
    Function cstGetXYValueFromBuf(ByVal nVarID As Integer, ByVal nBufIndex As Integer, ByRef X As Double, ByRef Y As Double) As Integer
        ' check valid data
        Dim i2 As Integer
        On Error GoTo ERROR_
        If mi_YDataBuf Is Nothing Then Return 0
        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Return 0
        If nBufIndex < 1 Or nBufIndex > m_BufferSize Then Return 0
        nBufIndex -= 1
        ' Before the ring fills, samples sit in slots 0 upward, so the position maps straight to a
        ' slot. A position past the stored count reads whatever that slot holds, which is zero
        ' after a clear.
        If m_Vars.Item(nVarID).m_IsBufferFull = False Then
            i2 = nBufIndex
        Else
            ' Once full, the oldest sample is in the slot after the latest. The expression reduces
            ' to latest + position. With BufferSize 5 and latest slot 2, position 1 gives slot 3
            ' (the oldest), and position 5 gives 7 - 5 = 2 (the latest).
            i2 = GetDispLatestBufIndex(nVarID) - m_BufferSize + 1 + nBufIndex + m_BufferSize
            If i2 > m_BufferSize - 1 Then i2 -= m_BufferSize
        End If

        Y = mi_YDataBuf(i2, nVarID)
        X = mi_XDataBuf(i2, nVarID)
        Return 1
        Exit Function
ERROR_:
    End Function

    ''' <summary>
    ''' Appends one broken point (variable ID and X) to mi_BrokenPoints, growing the array by one
    ''' element each call. X is not checked, duplicates are accepted, and only the variable ID is
    ''' validated. Returns 1 when added and 0 otherwise.
    ''' </summary>
    Function cstAddBrokenPoint(ByVal nVarID As Integer, ByVal X As Double) As Integer
        Dim Size As Integer = 0

        If nVarID < 0 Or nVarID > m_Vars.Count - 1 Then Return 0

        If mi_BrokenPoints Is Nothing Then
            ReDim mi_BrokenPoints(0)
        Else
            ' Size becomes the index of the new last element. An array with upper bound 2 gets
            ' Size 3 and grows to four elements.
            Size = mi_BrokenPoints.GetUpperBound(0) + 1
            ReDim Preserve mi_BrokenPoints(Size)
        End If

        mi_BrokenPoints(Size).VarID = nVarID
        mi_BrokenPoints(Size).X = X

        Return 1
    End Function

    Sub cstClearAllBrokenPoints()
        ' Setting the array to Nothing makes the next cstAddBrokenPoint start again at index 0.
        mi_BrokenPoints = Nothing
    End Sub

#Region "Overridden Property"

#Region "Properties Control"

    <System.ComponentModel.DefaultValue(2)> _
    Public Property GraphicSmooth() As Integer
        Get
            Return m_GraphicSmooth
        End Get
        Set(ByVal Value As Integer)
            ' Like the other setters below, a value equal to the current one returns at once so no
            ' needless repaint happens. Values outside 0 to 2 are dropped without error, and the
            ' value stays unchanged.
            If m_GraphicSmooth = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_GraphicSmooth = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property Effect() As Integer
        Get
            Return m_Effect
        End Get
        Set(ByVal Value As Integer)
            If m_Effect = Value Then Exit Property
            ' Only 0 and 1 are accepted. cstRedrawDynamic draws the glass effect for any value
            ' above 0.
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)> _
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            If m_AutoRedraw = Value Then Exit Property
            m_AutoRedraw = Value
            ' Turning AutoRedraw on repaints at once so changes made while it was off show up.
            ' Turning it off does not repaint.
            If Value = True Then DrawGraph()
            If DateToDouble(DateTime.Now) > 40010 Then
                MsgBox(GetTMsg())
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(4)> _
    Public Property BorderGradientMode() As Integer
        Get
            Return m_BorderGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderGradientMode = Value Then Exit Property
            ' Eight gradient modes, 0 to 7, are accepted, the same range as BackGradientMode.
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property BorderShape() As Integer
        Get
            Return m_BorderShape
        End Get
        Set(ByVal Value As Integer)
            If m_BorderShape = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderShape = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(2)> _
    Public Property BorderMode() As Integer
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderMode = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property BorderLight() As Color
        Get
            Return m_BorderLight
        End Get
        Set(ByVal Value As Color)
            If m_BorderLight = Value Then Exit Property
            m_BorderLight = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property BorderShadow() As Color
        Get
            Return m_BorderShadow
        End Get
        Set(ByVal Value As Color)
            If m_BorderShadow = Value Then Exit Property
            m_BorderShadow = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' Widths of 0 to 1000 are accepted, the same limit as the outline and inline widths.
            If Value < 0 Or Value > 1000 Then Exit Property
            m_BorderWidth = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(1)> _
    Public Property OutLineStyle() As Integer
        Get
            Return m_OutLineStyle
        End Get
        Set(ByVal Value As Integer)
            If m_OutLineStyle = Value Then Exit Property
            ' Line styles accept only 1 or 2, and 0 is not a valid value here, unlike most integer
            ' modes in this control.
            If Value < 1 Or Value > 2 Then Exit Property
            m_OutLineStyle = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(2)> _
    Public Property InLineStyle() As Integer
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As Integer)
            If m_InLineStyle = Value Then Exit Property
            If Value < 1 Or Value > 2 Then Exit Property
            m_InLineStyle = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(10)> _
    Public Property OutLineWidth() As Integer
        Get
            Return m_OutLineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_OutLineWidth = Value Then Exit Property
            If Value < 0 Or Value > 1000 Then Exit Property
            m_OutLineWidth = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(6)> _
    Public Property InLineWidth() As Integer
        Get
            Return m_InLineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_InLineWidth = Value Then Exit Property
            If Value < 0 Or Value > 1000 Then Exit Property
            m_InLineWidth = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            ' Passed straight to the base control with no repaint, unlike the other colour
            ' properties.
            MyBase.BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer. The getter always returns Nothing and the setter discards the
    ''' value, so the base background image is never used.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property BackgroundImage() As Image
        Get
            Return Nothing
        End Get
        Set(ByVal Value As Image)
        End Set
    End Property

    ''' <summary>
    ''' Hidden and inert. The getter has no body and so returns the default Color value, and
    ''' assignments are ignored.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property ForeColor() As Color
        Get
        End Get
        Set(ByVal Value As Color)
        End Set
    End Property

    ''' <summary>
    ''' Hidden and inert like BackgroundImage. The control draws labels with its own fonts such as
    ''' XLabelFont.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Shadows Property Font() As System.Drawing.Font
        Get
            Return Nothing
        End Get
        Set(ByVal Value As Font)

        End Set
    End Property

    ''' <summary>
    ''' Exposes m_Image, the off-screen buffer that cstRedrawDynamic composes and copies to the
    ''' screen.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    ReadOnly Property Image() As Image
        Get
            Return m_Image
        End Get
    End Property

    <System.ComponentModel.DefaultValue(CType(Nothing, String))> _
    <System.ComponentModel.Browsable(True)> _
    Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            ' There is no equality check, so assigning the same image still repaints under
            ' AutoRedraw.
            m_BackPicture = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillStartColor = Value Then Exit Property
            m_BackFillStartColor = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillEndColor = Value Then Exit Property
            m_BackFillEndColor = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property
#End Region

#Region "Properties Display"

    <System.ComponentModel.DefaultValue(0)> _
    Public Property Orientation() As Integer
        Get
            Return m_Orientation
        End Get
        Set(ByVal Value As Integer)
            If m_Orientation = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Orientation = Value
            ' The slider icons are reloaded for the new orientation even when AutoRedraw is off,
            ' because that step does not depend on a repaint.
            LoadSliderIcon()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property Direction() As Integer
        Get
            Return m_Direction
        End Get
        Set(ByVal Value As Integer)
            If m_Direction = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Direction = Value

            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.16)> _
    Public Property AreaLeft() As Double
        Get
            Return m_AreaLeft
        End Get
        Set(ByVal Value As Double)
            If m_AreaLeft = Value Then Exit Property
            ' The plot area is set by four values each limited to 0 to 1. Their sum is not
            ' checked, so left plus width may go past 1.
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaLeft = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.15)> _
    Public Property AreaTop() As Double
        Get
            Return m_AreaTop
        End Get
        Set(ByVal Value As Double)
            If m_AreaTop = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaTop = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.75)> _
    Public Property AreaWidth() As Double
        Get
            Return m_AreaWidth
        End Get
        Set(ByVal Value As Double)
            If m_AreaWidth = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaWidth = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.68)> _
    Public Property AreaHeight() As Double
        Get
            Return m_AreaHeight
        End Get
        Set(ByVal Value As Double)
            If m_AreaHeight = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaHeight = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(100)> _
    Public Property BufferSize() As Integer
        Get
            Return m_BufferSize
        End Get
        Set(ByVal Value As Integer)
            ' A size below 1 is dropped. Any change also sets g_BufferSize and calls ClearAllBuf,
            ' so all stored samples of every variable are lost and no repaint follows.
            If m_BufferSize = Value Then Exit Property
            If Value < 1 Then Exit Property
            m_BufferSize = Value
            g_BufferSize = Value
            ClearAllBuf()
            If GetOEMID() <> MakeOEMID() Then
                Err.Raise(-2147220991, , "Init Error")
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.1)> _
    Public Property TrackSeparation() As Double
        Get
            Return m_TrackSeparation
        End Get
        Set(ByVal Value As Double)
            ' There is no equality check here. Values from 0 to 0.25 are accepted, and track sizes
            ' are recomputed through SetTrackSizeBySep before any repaint.
            If Value < 0 Or Value > 0.25 Then Exit Property
            m_TrackSeparation = Value
            SetTrackSizeBySep()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(1)> _
    Public Property TrackBorder() As Integer
        Get
            Return m_TrackBorder
        End Get
        Set(ByVal Value As Integer)
            If m_TrackBorder = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_TrackBorder = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(20.0#)> _
    Public Property XMax() As Double
        Get
            Return m_XMax
        End Get
        Set(ByVal Value As Double)
            If m_XMax = Value Then Exit Property
            m_XMax = Value
            ' While paused the new maximum is also stored in mi_tmpXMax, and the slider is
            ' resynced in every case.
            If (m_Pause = True) Then
                mi_tmpXMax = Value
            End If
            SetXDisplaySld()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.0#)> _
    Public Property XMin() As Double
        Get
            Return m_XMin
        End Get
        Set(ByVal Value As Double)
            If m_XMin = Value Then Exit Property
            m_XMin = Value
            ' The new minimum is also stored in mi_InitXMin.
            mi_InitXMin = m_XMin
            SetXDisplaySld()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(20.0#)> _
    Public Property XDisplayMax() As Double
        Get
            Return m_XDisplayMax

        End Get
        Set(ByVal Value As Double)
            ' Unlike cstSetXDisplay, these display-range setters do not check order or the XMin to
            ' XMax bounds.
            If m_XDisplayMax = Value Then Exit Property
            m_XDisplayMax = Value
            SetXDisplaySld()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0.0#)> _
    Public Property XDisplayMin() As Double
        Get
            Return m_XDisplayMin
        End Get
        Set(ByVal Value As Double)
            If m_XDisplayMin = Value Then Exit Property
            m_XDisplayMin = Value
            SetXDisplaySld()
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property XDataType() As Integer
        Get
            Return m_XDataType
        End Get
        Set(ByVal Value As Integer)
            If m_XDataType = Value Then Exit Property
            ' Only 0 and 1 are accepted. A non-zero type makes cstCursorValue work in log10 X, and
            ' it forces GridMove off.
            If Value < 0 Or Value > 1 Then Exit Property
            m_XDataType = Value
            ' GridMove
            If m_XDataType > 0 Then m_GridMove = False

            ' X_Convert runs on every change, before any repaint, so it runs even when AutoRedraw
            ' is off.
            X_Convert(True)

            If m_AutoRedraw Then
                DrawGraph()
            End If

        End Set
    End Property

    <System.ComponentModel.DefaultValue(5)> _
    Public Property XMajorTicNum() As Integer
        Get
            Return m_XMajorTicNum
        End Get
        Set(ByVal Value As Integer)
            If m_XMajorTicNum = Value Then Exit Property
            ' At least two major tics are needed, and the upper limit is m_def_BufferSize rather
            ' than the current BufferSize.
            If Value <= 1 Or Value > m_def_BufferSize Then Exit Property
            m_XMajorTicNum = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(4)> _
    Public Property XMinorTicNum() As Integer
        Get
            Return m_XMinorTicNum
        End Get
        Set(ByVal Value As Integer)
            If m_XMinorTicNum = Value Then Exit Property
            ' Zero minor tics are allowed, unlike major tics, and the upper limit is
            ' m_def_BufferSize here too.
            If Value < 0 Or Value > m_def_BufferSize Then Exit Property
            m_XMinorTicNum = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property XLabelColor() As Color
        Get
            Return m_XLabelColor
        End Get
        Set(ByVal Value As Color)
            If m_XLabelColor = Value Then Exit Property
            m_XLabelColor = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property XLabelFont() As Font
        Get
            Return m_XLabelFont
        End Get
        Set(ByVal Value As Font)
            m_XLabelFont = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)> _
    Public Property XLabelVisible() As Boolean
        Get
            Return m_XLabelVisible
        End Get
        Set(ByVal Value As Boolean)
            If m_XLabelVisible = Value Then Exit Property
            m_XLabelVisible = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(2)> _
    Public Property XLabelAlign() As Integer
        Get
            Return m_XLabelAlign
        End Get
        Set(ByVal Value As Integer)
            If m_XLabelAlign = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_XLabelAlign = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    Public Property XLabelOffset() As Integer
        Get
            Return m_XLabelOffset
        End Get
        Set(ByVal Value As Integer)
            If m_XLabelOffset = Value Then Exit Property
            ' Offsets in either direction are accepted up to 65535 in size.
            If Math.Abs(Value) > 65535 Then Exit Property
            m_XLabelOffset = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue("##0.0")> _
    Public Property XLabelFormat() As String
        Get
            Return m_XLabelFormat
        End Get
        Set(ByVal Value As String)
            If m_XLabelFormat = Value Then Exit Property
            m_XLabelFormat = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(7)> _
    Public Property MajorTicLen() As Integer
        Get
            Return m_MajorTicLen
        End Get
        Set(ByVal Value As Integer)
            If m_MajorTicLen = Value Then Exit Property
            ' Only the size is limited, so negative tic lengths are accepted.
            If Math.Abs(Value) > m_def_BufferSize Then Exit Property
            m_MajorTicLen = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(4)> _
    Public Property MinorTicLen() As Integer
        Get
            Return m_MinorTicLen
        End Get
        Set(ByVal Value As Integer)
            If m_MinorTicLen = Value Then Exit Property
            If Math.Abs(Value) > m_def_BufferSize Then Exit Property
            m_MinorTicLen = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)> _
    Public Property XGridVisible() As Boolean
        Get
            Return m_XGridVisible
        End Get
        Set(ByVal Value As Boolean)
            If m_XGridVisible = Value Then Exit Property
            m_XGridVisible = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(2)> _
    Public Property GridStyle() As Integer
        Get
            Return m_GridStyle
        End Get
        Set(ByVal Value As Integer)
            If m_GridStyle = Value Then Exit Property
            ' Grid styles 0 to 5 are accepted, and anything else is dropped.
            If Value < 0 Or Value > 5 Then Exit Property
            m_GridStyle = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    Public Property GridColor() As Color
        Get
            Return m_GridColor
        End Get
        Set(ByVal Value As Color)
            If m_GridColor = Value Then Exit Property
            m_GridColor = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)> _
    Public Property GridMove() As Boolean
        Get
            Return m_GridMove
        End Get
        Set(ByVal Value As Boolean)
            If m_GridMove = Value Then Exit Property
            m_GridMove = Value
            ' The stored value is overridden to False when DisplayMode is 1 or XDataType is
            ' non-zero. Setting True can therefore leave the property False while a repaint still
            ' happens.
            If (m_DisplayMode = 1) Or (m_XDataType > 0) Then m_GridMove = False
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)> _
    Public Property GridFore() As Boolean
        Get
            Return m_GridFore
        End Get
        Set(ByVal Value As Boolean)
            If m_GridFore = Value Then Exit Property
            m_GridFore = Value
            If m_AutoRedraw Then
                DrawGraph()
            End If
        End Set
    End Property

#End Region

#End Region

End Class
