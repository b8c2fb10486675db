' Paints the trend legend, derives an identifier from the C: volume serial number, keeps a
' day-count stamp in the registry that decides when the About box appears, and builds overlay and
' message text from byte tables. It also handles the control's resize, paint, mouse and keyboard
' input. DrawLegend turns each legend item's fractional position into a rectangle and passes its
' path to DrawLegendPath, which paints shadow, fill or picture, border and caption in that order.
' OnMouseDown hit-tests the point and stores a drag mode in mi_MouseClick, OnMouseMove reads that
' mode to act on each move, and OnMouseUp resets it to -1, so drags only act between a press and
' its release. OnKeyDown works only in data-cursor mode 2: it steps m_DataCursorX through the X
' data buffer, scrolls the X display window when the cursor leaves it, and raises
' cstDataCursorChanged.
Option Strict On
Option Explicit On

Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl

#Region "Member Definitions"
    ' Default member values
    'Member variables

    Private Structure BROKENPOINT
        Dim VarID As Integer
        Dim X As Double
    End Structure

    ''' <summary>
    ''' Signature of the event raised at the end of OnKeyDown with the current m_DataCursorX, after
    ''' any key press while m_DataCursorMode is 2, including keys the Select does not handle.
    ''' </summary>
    Public Delegate Sub cstDataCursorChangedEventHandler(ByVal X As Double)
    ''' <summary>
    ''' Signature of the event raised on every mouse move during an X or Y slider drag, a
    ''' between-sliders drag or a pan (modes 1, 2, 3, 6, 7 and 8).
    ''' </summary>
    Public Delegate Sub cstPanEventHandler()
    ''' <summary>
    ''' Signature of the event raised on every mouse move while a track separator is being dragged
    ''' (mode 4), with the left or any other pressed button.
    ''' </summary>
    Public Delegate Sub cstTrackResizedEventHandler()

#End Region

    ''' <summary>
    ''' Paints in a fixed order so later layers cover earlier ones: an offset shadow copy of the
    ''' path and caption, then the gradient or picture fill, then the border, then the caption. With
    ''' nTextAlign 0 the caption starts 2 pixels right of the path bounds, otherwise it ends 2
    ''' pixels left of them. For bounds Left 100, Right 130, Top 5, zero offsets and a caption 40
    ''' pixels wide, align 0 draws at (132, 3) and any other value draws at (58, 3).
    ''' </summary>
    Private Sub DrawLegendPath(ByVal g As Graphics, ByVal nPath As GraphicsPath, ByVal nStartColor As Color, ByVal nEndColor As Color, ByVal nGradientMode As Integer, ByVal nBorderColor As Color, ByVal nBorderWidth As Integer, ByVal nPicture As Image, ByVal nPictureTransparent As Boolean, ByVal nPictureTransColor As Color, ByVal nShadowWidth As Integer, ByVal nShadowColor As Color, ByVal nText As String, ByVal nTextFont As Font, ByVal nTextAlign As Integer, ByVal nTextXOffset As Integer, ByVal nTextYOffset As Integer, ByVal nTextColor As Color)
        Dim mRect As Rectangle
        Dim mMatrix As Matrix
        Dim mPath As GraphicsPath

        ' The shadow is drawn on a translated clone, so nPath keeps its coordinates for the main
        ' shape drawn afterwards.
        If nShadowWidth > 0 Then
            mMatrix = New Matrix
            mPath = CType(nPath.Clone, GraphicsPath)
            mMatrix.Translate(nShadowWidth, nShadowWidth)
            mPath.Transform(mMatrix)
            ' mRect holds the shifted bounds here, and the shadow caption below is placed against
            ' them, so it sits nShadowWidth pixels right of and below the real caption.
            mRect = Rectangle.Truncate(mPath.GetBounds)
            ' Passing the same colour as start and end gives a solid shadow fill.
            DrawGradientPath(g, mPath, mRect, nShadowColor, nShadowColor, 0)
            If nBorderWidth > 0 Then
                Using shadowPen As New Pen(nShadowColor, nBorderWidth)
                    g.DrawPath(shadowPen, mPath)
                End Using
            End If
            Using shadowBrush As New SolidBrush(nShadowColor)
                If nTextAlign = 0 Then
                    g.DrawString(nText, nTextFont, shadowBrush, mRect.Right + 2 + nTextXOffset, mRect.Top - 2 + nTextYOffset)
                Else
                    Dim StrLen As Integer = CInt(g.MeasureString(nText, nTextFont).Width)
                    g.DrawString(nText, nTextFont, shadowBrush, mRect.Left - 2 - StrLen + nTextXOffset, mRect.Top - 2 + nTextYOffset)
                End If
            End Using
            mPath.Dispose()
            If mMatrix IsNot Nothing Then mMatrix.Dispose()
            mMatrix = Nothing
        End If
        ' Bounds are taken again from the unshifted path, because mRect still holds the shadow's
        ' bounds.
        mRect = Rectangle.Truncate(nPath.GetBounds)
        ' A picture replaces the gradient fill and is stretched to the path's bounding rectangle,
        ' not clipped to the path shape.
        If nPicture Is Nothing Then
            DrawGradientPath(g, nPath, mRect, nStartColor, nEndColor, nGradientMode)
        ElseIf nPictureTransparent Then
            ' The clone keeps MakeTransparent from changing the caller's image, and the cast
            ' requires nPicture to be a Bitmap.
            Dim tmpTrans As Bitmap = CType(nPicture.Clone, Bitmap)
            tmpTrans.MakeTransparent(nPictureTransColor)
            g.DrawImage(tmpTrans, mRect)
            If tmpTrans IsNot Nothing Then tmpTrans.Dispose()
            tmpTrans = Nothing
        Else
            g.DrawImage(nPicture, mRect)
        End If
        ' The border is drawn after the fill so the fill cannot cover it.
        If nBorderWidth > 0 Then
            Using borderPen As New Pen(nBorderColor, nBorderWidth)
                g.DrawPath(borderPen, nPath)
            End Using
        End If
        Using textBrush As New SolidBrush(nTextColor)
            If nTextAlign = 0 Then
                g.DrawString(nText, nTextFont, textBrush, mRect.Right + 2 + nTextXOffset, mRect.Top - 2 + nTextYOffset)
            Else
                Dim StrLen As Integer = CInt(g.MeasureString(nText, nTextFont).Width)
                g.DrawString(nText, nTextFont, textBrush, mRect.Left - 2 - StrLen + nTextXOffset, mRect.Top - 2 + nTextYOffset)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Each item's X and Y are fractions of the control size while Width and Height are pixels. For
    ''' example, X 0.8 on a control 500 pixels wide puts the item's left edge at 400. Every item
    ''' gets the same shadow colour, black at alpha 96.
    ''' </summary>
    Private Sub DrawLegend(ByVal g As Graphics)
        Dim curLegendItem As LegendItem
        For Each curLegendItem In m_Legends
            With curLegendItem
                Dim curLegendItemRect As New Rectangle(CInt(.X * Width), CInt(.Y * Height), .Width, .Height)
                Dim Gp As GraphicsPath = CreateLegendPath(curLegendItemRect)
                DrawLegendPath(g, Gp, .FillStartColor, .FillEndColor, .GradientMode, .BorderColor, .BorderWidth,
                               .Picture, .PictureTransparent, .PictureTransColor, .ShadowWidth, Color.FromArgb(96, Color.Black), .Text,
                               .TextFont, .TextAlign, .TextXOffset, .TextYOffset, .TextColor)
                ' Reset empties the path after each item is painted.
                Gp.Reset()
            End With
        Next
    End Sub

    ''' <summary>
    ''' Returns the serial number of the C: volume, which MakeOEMID uses as its base.
    ''' </summary>
    Private Function GetD() As Long
        Dim VolName As String
        Dim VolLen As Integer
        Dim FSType As String
        Dim SerNo As Long
        Dim RootPath As String
        Dim lpMaximumComponentLength As Integer
        Dim lpFileSystemFlags As Integer

        ' Both string buffers are filled with nulls beforehand so the API has room to write into
        ' them. The call's return value is kept in VolLen but never checked.
        VolName = New String(Chr(0), 255)
        FSType = New String(Chr(0), 255)

        RootPath = "C:" & Chr(92)

        VolLen = GetVolumeInformation(RootPath, VolName, 256, SerNo, lpMaximumComponentLength, lpFileSystemFlags, FSType, 256)

        ' SerNo receives the serial number from GetVolumeInformation and is returned as the
        ' result.
        GetD = SerNo
    End Function


    ''' <summary>
    ''' Reads the string stored under the section and key named in ID and SubID through
    ''' GetProfileString, which returns defID when the entry is missing.
    ''' </summary>
    Private Function GetOEMID() As String
        Dim mStr As String
        Dim NewOEMID As String
        NewOEMID = New String(Chr(0), 255)
        Dim ID As String, SubID As String
        Dim defID As String
        ID = "PRIDENEX"
        SubID = "OEMID"
        defID = "12345678"
        GetProfileString(ID, SubID, defID, NewOEMID, 255)
        ' lstrlen counts up to the first null, so Mid drops the null padding left in the
        ' 255-character buffer.
        mStr = Mid(NewOEMID, 1, lstrlen(NewOEMID))
        GetOEMID = mStr

    End Function
    ''' <summary>
    ''' Builds the identifier as the ID1 prefix followed by the hex form of a number derived from
    ''' the volume serial.
    ''' </summary>
    Private Function MakeOEMID() As String
        Dim ID1 As String
        ID1 = "<OEM_ID_PREFIX>-"
        Dim ID2 As Long
        ID2 = 21550086
        Dim ID3 As Long
        ID3 = GetD()

        Dim DeltaNo As Long
        ' DeltaNo is the headroom left below 4294967295, the largest unsigned 32-bit value, so the
        ' sum in the next branch is only formed when it stays within 32 bits.
        DeltaNo = 4294967295 - ID3
        Dim Pi As String, NewOEMID As Long
        ' When the headroom is too small, the serial is used unchanged. For example, serial
        ' 4294967000 leaves 295 of headroom, so NewOEMID stays 4294967000 and Hex gives FFFFFED8.
        If DeltaNo > ID2 Then
            NewOEMID = ID3 + ID2
        Else
            NewOEMID = ID3
        End If

        Dim xx As String
        xx = Hex(NewOEMID)
        Pi = ID1 & xx

        MakeOEMID = Pi
    End Function

    ''' <summary>
    ''' Returns True on the first call, when it creates the HKCU SOFTWARE subkey and stamps it with
    ''' today's day number. On later calls it returns True when that stamp is more than 60 days old
    ''' or more than one day in the future.
    ''' </summary>
    Private Function DoT1() As Boolean
        Dim mReg As RegistryKey
        Dim mReg1 As RegistryKey
        mReg = Registry.CurrentUser
        Dim k As RegistryKey
        k = CType(mReg.OpenSubKey("SOFTWARE", True), RegistryKey)
        mReg1 = CType(k.OpenSubKey("Cisn3", True), RegistryKey)
        If mReg1 Is Nothing Then
            mReg1 = k.CreateSubKey("Cisn3")
            Dim dbvalue As String
            ' Fix keeps only the whole day number, and the empty value name stores it as the key's
            ' default value.
            dbvalue = Fix(DateToDouble(Date.Now)).ToString
            mReg1.SetValue("", dbvalue)
            DoT1 = True
        Else
            Dim i As Double
            i = DateToDouble(Date.Now)
            Dim j As Double
            ' The stored text is parsed as a Double. If the default value is missing, "30" is
            ' used, which is far enough in the past that the check returns True.
            j = CDbl(mReg1.GetValue("", "30"))
            ' For example, with a stored 45000, a current day value of 45061.3 gives 61.3 and
            ' returns True, while 45030 gives 30 and returns False.
            If i - j > 60 Or i - j < -1 Then DoT1 = True Else DoT1 = False
        End If

    End Function
    Private Sub DoT()
        Dim T1 As Integer
        Dim Q As Boolean
        For T1 = 10 To 999
            If (1 + (Rnd() * T1)) Mod 7 = 0 Then Q = T1 ^ 0.5 + &H9D > 100
        Next

        Q = DoT1()
        If Q = False Then T1 = CInt(Math.Pow(T1, 2) + 157)

        If Q = True Then T1 = CInt(T1 ^ 0.5 + 157)

        ' cstShowAbout runs exactly when DoT1 returns True, so on first use and whenever the
        ' stored stamp falls outside the allowed range.
        If Q = True Then cstShowAbout()

    End Sub
    ''' <summary>
    ''' Decodes a short label from the mm table and draws it white on black in a 27 by 13 box in the
    ''' top-right corner, inside the border, outline and inline widths plus one pixel. For example,
    ''' with Width 400 and widths 2, 1 and 1, the box sits at X 368, Y 5.
    ''' </summary>
    Private Sub ShowT(ByVal g As Graphics)
        Dim nn(4) As Integer
        Dim mm(4) As Integer
        Dim i As Integer
        Dim rc As Rectangle
        Dim mystr As String = ""
        Dim aFont As New Font("Arial", 8.0!, FontStyle.Bold)

        mm(0) = &H1
        mm(1) = &H27
        mm(2) = &H3C
        mm(3) = &H34
        mm(4) = &H39

        ' Each table entry is XORed with the same key, and the result is used as a character code
        ' and appended to the label.
        For i = 0 To 4
            nn(i) = mm(i) Xor &H55
            mystr = mystr & Chr(nn(i))
        Next
        rc.Height = 13
        rc.Width = 27
        ' The horizontal inset matches the vertical one set below, so the box keeps the same gap
        ' from the top and right edges.
        rc.X = Me.Width - (m_BorderWidth + m_OutLineWidth + m_InLineWidth + 1) - rc.Width
        rc.Y = m_BorderWidth + m_OutLineWidth + m_InLineWidth + 1

        g.FillRectangle(New SolidBrush(Color.Black), rc)
        g.DrawString(mystr, aFont, New SolidBrush(Color.White), rc.Left, rc.Top)

    End Sub

    ''' <summary>
    ''' Decodes a longer text from the table with the same XOR key as ShowT and draws it centred in
    ''' the client area. It is drawn twice in semi-transparent black and white, the second copy
    ''' offset by one pixel, to give a faint embossed look.
    ''' </summary>
    Private Sub ShowTransparentT(ByVal g As Graphics)
        Dim nn(108) As Integer
        Dim mm(108) As Integer
        Dim i As Integer
        Dim rc As Rectangle
        Dim mystr As String = ""
        Dim aFont As New Font("Arial", 9.0!, FontStyle.Regular)

        mm(0) = &H16
        mm(1) = &H6
        mm(2) = &H1
        mm(3) = &H6
        mm(4) = &H1A
        mm(5) = &H13
        mm(6) = &H1
        mm(7) = &H75
        mm(8) = &H1C
        mm(9) = &H3B
        mm(10) = &H26
        mm(11) = &H21
        mm(12) = &H27
        mm(13) = &H20
        mm(14) = &H38
        mm(15) = &H30
        mm(16) = &H3B
        mm(17) = &H21
        mm(18) = &H34
        mm(19) = &H21
        mm(20) = &H3C
        mm(21) = &H3A
        mm(22) = &H3B
        mm(23) = &H75
        mm(24) = &H6
        mm(25) = &H21
        mm(26) = &H20
        mm(27) = &H31
        mm(28) = &H3C
        mm(29) = &H3A
        mm(30) = &H75
        mm(31) = &H33
        mm(32) = &H3A
        mm(33) = &H27
        mm(34) = &H75
        mm(35) = &H7B
        mm(36) = &H1B
        mm(37) = &H10
        mm(38) = &H1
        mm(39) = &H75
        mm(40) = &H10
        mm(41) = &H23
        mm(42) = &H34
        mm(43) = &H39
        mm(44) = &H20
        mm(45) = &H34
        mm(46) = &H21
        mm(47) = &H3C
        mm(48) = &H3A
        mm(49) = &H3B
        mm(50) = &H75
        mm(51) = &H23
        mm(52) = &H30
        mm(53) = &H27
        mm(54) = &H26
        mm(55) = &H3C
        mm(56) = &H3A
        mm(57) = &H3B
        mm(58) = &H26
        mm(59) = &H75
        mm(60) = &H33
        mm(61) = &H3A
        mm(62) = &H27
        mm(63) = &H75
        mm(64) = &H21
        mm(65) = &H30
        mm(66) = &H26
        mm(67) = &H21
        mm(68) = &H3C
        mm(69) = &H3B
        mm(70) = &H32
        mm(71) = &H75
        mm(72) = &H25
        mm(73) = &H20
        mm(74) = &H27
        mm(75) = &H25
        mm(76) = &H3A
        mm(77) = &H26
        mm(78) = &H30
        mm(79) = &H26
        mm(80) = &H75
        mm(81) = &H3A
        mm(82) = &H3B
        mm(83) = &H39
        mm(84) = &H2C
        mm(85) = &H7B
        mm(86) = &H75
        mm(87) = &H3D
        mm(88) = &H21
        mm(89) = &H21
        mm(90) = &H25
        mm(91) = &H6F
        mm(92) = &H7A
        mm(93) = &H7A
        mm(94) = &H22
        mm(95) = &H22
        mm(96) = &H22
        mm(97) = &H7B
        mm(98) = &H36
        mm(99) = &H26
        mm(100) = &H21
        mm(101) = &H26
        mm(102) = &H3A
        mm(103) = &H33
        mm(104) = &H21
        mm(105) = &H7B
        mm(106) = &H36
        mm(107) = &H3A
        mm(108) = &H38

        For i = 0 To 108
            nn(i) = mm(i) Xor &H55
            mystr = mystr & Chr(nn(i))
        Next
        ' The box width is the measured width of the first 31 characters, so the rest of the text
        ' wraps inside the rectangle. Its height is four times the single-line height to leave
        ' room for the wrapped lines.
        rc.Width = CInt(g.MeasureString(Mid(mystr, 1, 31), aFont).Width)
        rc.Height = CInt(g.MeasureString(mystr, aFont).Height) * 4
        rc.X = CInt(Me.ClientRectangle.Width / 2 - rc.Width / 2)
        rc.Y = CInt(Me.ClientRectangle.Height / 2 - rc.Height / 2)

        g.DrawString(mystr, aFont, New SolidBrush(Color.FromArgb(64, Color.Black)), rc)
        rc.X = rc.X + 1
        rc.Y = rc.Y + 1
        g.DrawString(mystr, aFont, New SolidBrush(Color.FromArgb(64, Color.White)), rc)

    End Sub

    ''' <summary>
    ''' Returns the day count from midnight of 30 December 1899, with the time of day as the
    ''' fraction. The reference is noon, so 0.5 is added back. For example, 31 December 1899 at
    ''' midnight is half a day after the reference and gives 1.0.
    ''' </summary>
    Private Function DateToDouble(ByVal dt As Date) As Double

        Dim dtref As Date = #12/30/1899 12:00:00 PM#
        Dim tSpan As TimeSpan = New TimeSpan(dt.Ticks - dtref.Ticks)

        Return tSpan.TotalDays + 0.5
    End Function

    ''' <summary>
    ''' Returns True only when the subkey under HKLM SOFTWARE named in the code exists. The key is
    ''' opened with write access even though only its existence is tested.
    ''' </summary>
    Private Function DoT2() As Boolean
        Dim mReg As RegistryKey
        Dim mReg1 As RegistryKey
        mReg = Registry.LocalMachine
        Dim k As RegistryKey
        k = CType(mReg.OpenSubKey("SOFTWARE", True), RegistryKey)
        mReg1 = CType(k.OpenSubKey("icnsct30\\Trial", True), RegistryKey)
        If mReg1 Is Nothing Then
            DoT2 = False
        Else
            DoT2 = True
        End If

    End Function
    ''' <summary>
    ''' Decodes an 18-character message the same way as ShowT, but with a different XOR key, and
    ''' returns it.
    ''' </summary>
    Private Function GetTMsg() As String
        Dim nn(17) As Integer
        Dim mm(17) As Integer
        Dim i As Integer
        Dim mystr As String = ""

        mm(0) = &H32
        mm(1) = &H14
        mm(2) = &HF
        mm(3) = &H7
        mm(4) = &HA
        mm(5) = &H46
        mm(6) = &H12
        mm(7) = &HF
        mm(8) = &HB
        mm(9) = &H3
        mm(10) = &H46
        mm(11) = &H3
        mm(12) = &H1E
        mm(13) = &H16
        mm(14) = &HF
        mm(15) = &H14
        mm(16) = &H3
        mm(17) = &H2

        For i = 0 To 17
            nn(i) = mm(i) Xor &H66
            mystr = mystr & Chr(nn(i))
        Next

        GetTMsg = mystr
    End Function

    ''' <summary>
    ''' The base call raises the Resize event first, and then DoResize recalculates the layout for
    ''' the new size.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        DoResize()
    End Sub

    ''' <summary>
    ''' Hit-tests the press in priority order: left X slider, right X slider, Y display slider,
    ''' track separator, inside a track, between the X sliders, between the Y sliders. It stores the
    ''' matching drag mode in mi_MouseClick. m_ClickTrackID is always updated first, because the
    ''' keyboard cursor clamping in OnKeyDown reads it. Errors in any hit-test are skipped by On
    ''' Error Resume Next.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        MyBase.OnMouseDown(e)
        m_ClickTrackID = IsPointInTracks(e.X, e.Y)
        If mi_rcLeftSld.Contains(e.X, e.Y) Then
            ' When the X sliders are hidden, a hit on a slider leaves mi_MouseClick unchanged,
            ' which after a normal release is -1, so no drag starts.
            If m_XSliderVisible Then mi_MouseClick = 1
        ElseIf mi_rcRightSld.Contains(e.X, e.Y) Then
            If m_XSliderVisible Then mi_MouseClick = 2
        ElseIf GetYDisplaySldClick(e.X, e.Y) = 1 Then
            mi_MouseClick = 3
        ElseIf GetTrackSep(e.X, e.Y, mi_ResizeTrackID) > 0 Then
            mi_MouseClick = 4
        ElseIf m_ClickTrackID > -1 Then
            ' Inside a track, the left button starts a data-cursor drag only when m_DataCursorMode
            ' is above 0. Any other button starts panning when it is enabled.
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                If m_DataCursorMode > 0 Then
                    mi_MouseClick = MouseClickConst.mcDataCursorLeftButtonClick
                    ShowMouseCursorLine(e)
                End If
            ElseIf m_EnablePanning Then
                mi_MouseClick = 8
                ' Records the starting point for the pan; OnMouseMove then passes the moving point
                ' to PanXYData.
                GetDeltaXY(m_ClickTrackID, 0, e.X, e.Y, 0)
            End If
        ElseIf GetBetweenXSliders(e.X, e.Y) > -1 Then
            If m_XSliderVisible Then
                mi_MouseClick = 6
                GetDeltaXY(0, 0, e.X, e.Y, 0)
            End If
        ElseIf GetBetweenYSliders(e.X, e.Y) > -1 Then
            mi_MouseClick = 7
            GetDeltaXY(mi_YTwoSldTrackID, mi_YTwoSldScaleID, e.X, e.Y, 1)
        Else
            mi_MouseClick = -1
        End If
    End Sub

    ''' <summary>
    ''' Hovering only updates the mouse cursor shape. With the left button down, the stored mode
    ''' selects which drag runs. With any other button, only track resizing (4) and panning (8) run,
    ''' which matches the buttons OnMouseDown uses to start them.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        MyBase.OnMouseMove(e)
        If e.Button = System.Windows.Forms.MouseButtons.None Then
            SetMouseCursor(e.X, e.Y)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Left Then
            If mi_MouseClick = 1 Then
                MoveXLeftSld(e.X, e.Y)
                RaiseEvent cstPan()
            End If
            If mi_MouseClick = 2 Then
                MoveXRightSld(e.X, e.Y)
                RaiseEvent cstPan()
            End If
            If mi_MouseClick = 3 Then
                MoveYDisplaySld(e.X, e.Y)
                RaiseEvent cstPan()
            End If
            If mi_MouseClick = 4 Then
                ResizeTrack(e)
                RaiseEvent cstTrackResized()
            End If
            If mi_MouseClick = MouseClickConst.mcDataCursorLeftButtonClick Then
                ShowMouseCursorLine(e)
            End If
            If mi_MouseClick = 6 Then
                MoveXTwoSlds(e.X, e.Y)
                RaiseEvent cstPan()
            End If
            If mi_MouseClick = 7 Then
                MoveYTwoSlds(e.X, e.Y)
                RaiseEvent cstPan()
            End If
        Else
            If mi_MouseClick = 4 Then
                ResizeTrack(e)
                RaiseEvent cstTrackResized()
            End If
            If mi_MouseClick = 8 Then
                PanXYData(e.X, e.Y)
                RaiseEvent cstPan()
            End If
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Clearing the mode ends every drag, so later moves with a button held do nothing until a
        ' new press is hit-tested.
        mi_MouseClick = -1
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        ' Drawing is skipped for a disposed or hidden control, and otherwise DrawGraph paints the
        ' whole control.
        If Me.IsDisposed Then Exit Sub
        If Me.Visible = False Then Exit Sub
        DrawGraph()
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Outside the designer the base background erase is skipped, so only what DrawGraph paints
        ' appears. In the designer the base background is painted as usual.
        If Not Me.DesignMode Then Exit Sub
        MyBase.OnPaintBackground(e)
    End Sub

    Protected Overrides Function IsInputKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Marking the arrow keys as input keys makes them reach OnKeyDown instead of moving focus
        ' to another control.
        If keyData = System.Windows.Forms.Keys.Left OrElse keyData = System.Windows.Forms.Keys.Up OrElse keyData = System.Windows.Forms.Keys.Right OrElse keyData = System.Windows.Forms.Keys.Down Then
            Return True
        Else
            Return MyBase.IsInputKey(keyData)
        End If
    End Function
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)

        Dim bRedraw As Boolean = False

        ' All keyboard handling needs data-cursor mode 2. In orientation 0, Left and Right step
        ' the cursor through data points while Up and Down move the pixel Y position. In
        ' orientation 1 the roles swap. m_Direction reverses which buffer direction counts as
        ' backward.
        If m_DataCursorMode = 2 Then
            Dim bIsKeyMet As Boolean = False
            Select Case e.KeyCode
                Case Keys.Left, Keys.Up
                    If e.KeyCode = Keys.Left Then
                        If m_Orientation = 0 Then
                            bIsKeyMet = True
                        Else
                            bIsKeyMet = False
                            ' This moves the cursor by one pixel rather than one data point, and
                            ' clamps it to the rectangle of the track last clicked.
                            mi_DataCursorPosX = mi_DataCursorPosX - 1
                            If m_ClickTrackID > -1 Then
                                With m_Tracks(m_ClickTrackID).Rect
                                    If mi_DataCursorPosX < .Left Then mi_DataCursorPosX = .Left
                                End With
                            End If
                        End If
                    End If
                    If e.KeyCode = Keys.Up Then
                        If m_Orientation = 1 Then
                            bIsKeyMet = True
                        Else
                            bIsKeyMet = False
                            mi_DataCursorPosY = mi_DataCursorPosY - 1
                            If m_ClickTrackID > -1 Then
                                With m_Tracks(m_ClickTrackID).Rect
                                    If mi_DataCursorPosY < .Top Then mi_DataCursorPosY = .Top
                                End With
                            End If
                        End If
                    End If

                    If bIsKeyMet Then
                        Dim idx As Integer
                        ' The current cursor is located in buffer 0 and moved one index. The index
                        ' is kept between 0 and LatestBufIndex(0), so at either end the cursor
                        ' stays on the last point.
                        idx = GetIndexByCursorX(m_DataCursorX, 0)

                        If m_Direction = 0 Then
                            If idx > 0 Then
                                idx = idx - 1
                            End If
                        Else
                            If idx < LatestBufIndex(0) Then
                                idx = idx + 1
                            End If
                        End If
                        m_DataCursorX = mi_XDataBuf(idx, 0)

                        If m_Direction = 0 Then
                            ' When the new point falls before the window, the window shifts back
                            ' by half its length, clamped to m_XMin. For example, display 100 to
                            ' 200 becomes 50 to 150, while display 20 to 120 becomes 0 to 100.
                            If m_DataCursorX < m_XDisplayMin Then
                                Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                                Dim mXDispMax As Double
                                Dim mXDispMin As Double
                                mXDispMin = m_XDisplayMin - mLen / 2
                                If mXDispMin < m_XMin Then mXDispMin = m_XMin
                                mXDispMax = mXDispMin + mLen
                                If mXDispMax > m_XMax Then mXDispMax = m_XMax
                                ' The comparisons group as (mXDispMin = m_XDisplayMin) = False, so
                                ' this is True only when a bound actually changed, and only then
                                ' is the window reset and a redraw requested.
                                If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                                    cstSetXDisplay(mXDispMin, mXDispMax)
                                    bRedraw = True
                                End If
                            End If
                        Else
                            If m_DataCursorX > m_XDisplayMax Then
                                Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                                Dim mXDispMax As Double
                                Dim mXDispMin As Double

                                ' Mirror of the backward case: the window shifts forward by half
                                ' its length, clamped to m_XMax, and the minimum is derived from
                                ' the clamped maximum.
                                mXDispMax = m_XDisplayMax + mLen / 2
                                If mXDispMax > m_XMax Then mXDispMax = m_XMax
                                mXDispMin = mXDispMax - mLen
                                If mXDispMin < m_XMin Then mXDispMin = m_XMin
                                If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                                    cstSetXDisplay(mXDispMin, mXDispMax)
                                    bRedraw = True
                                End If
                            End If
                        End If
                    End If
                Case Keys.Right, Keys.Down
                    If e.KeyCode = Keys.Right Then
                        If m_Orientation = 0 Then
                            bIsKeyMet = True
                        Else
                            bIsKeyMet = False
                            mi_DataCursorPosX = mi_DataCursorPosX + 1
                            If m_ClickTrackID > -1 Then
                                With m_Tracks(m_ClickTrackID).Rect
                                    If mi_DataCursorPosX > .Right Then mi_DataCursorPosX = .Right
                                End With
                            End If
                        End If
                    End If
                    If e.KeyCode = Keys.Down Then
                        If m_Orientation = 1 Then
                            bIsKeyMet = True
                        Else
                            bIsKeyMet = False
                            mi_DataCursorPosY = mi_DataCursorPosY + 1
                            If m_ClickTrackID > -1 Then
                                With m_Tracks(m_ClickTrackID).Rect
                                    If mi_DataCursorPosY > .Bottom Then mi_DataCursorPosY = .Bottom
                                End With
                            End If
                        End If
                    End If

                    If bIsKeyMet Then
                        Dim idx As Integer
                        ' Same as the Left and Up case with the step direction reversed, so with
                        ' m_Direction 0 this moves to the next index.
                        idx = GetIndexByCursorX(m_DataCursorX, 0)
                        If m_Direction = 0 Then
                            If idx < LatestBufIndex(0) Then
                                idx = idx + 1
                            End If
                        Else
                            If idx > 0 Then
                                idx = idx - 1
                            End If
                        End If
                        m_DataCursorX = mi_XDataBuf(idx, 0)

                        If m_Direction = 0 Then
                            If m_DataCursorX > m_XDisplayMax Then
                                Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                                Dim mXDispMax As Double
                                Dim mXDispMin As Double

                                ' For example, display 100 to 200 with m_XMax 250 gives a maximum
                                ' of 250 and a minimum of 150, so the window keeps its length.
                                mXDispMax = m_XDisplayMax + mLen / 2
                                If mXDispMax > m_XMax Then mXDispMax = m_XMax
                                mXDispMin = mXDispMax - mLen
                                If mXDispMin < m_XMin Then mXDispMin = m_XMin
                                If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                                    cstSetXDisplay(mXDispMin, mXDispMax)
                                    bRedraw = True
                                End If
                            End If
                        Else
                            If m_DataCursorX < m_XDisplayMin Then
                                Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                                Dim mXDispMax As Double
                                Dim mXDispMin As Double
                                mXDispMin = m_XDisplayMin - mLen / 2
                                If mXDispMin < m_XMin Then mXDispMin = m_XMin
                                mXDispMax = mXDispMin + mLen
                                If mXDispMax > m_XMax Then mXDispMax = m_XMax
                                If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                                    cstSetXDisplay(mXDispMin, mXDispMax)
                                    bRedraw = True
                                End If
                            End If
                        End If

                    End If
                Case Keys.Home
                    Dim idx As Integer
                    ' Home puts the cursor on the first buffer point inside the visible window. If
                    ' the located point lies just before m_XDisplayMin, it steps one index
                    ' forward. The window itself is not moved.
                    idx = GetIndexByCursorX(m_XDisplayMin, 0)
                    If mi_XDataBuf(idx, 0) < m_XDisplayMin Then
                        If idx < LatestBufIndex(0) Then
                            idx = idx + 1
                        End If
                    End If
                    m_DataCursorX = mi_XDataBuf(idx, 0)
                Case Keys.End
                    Dim idx As Integer
                    idx = GetIndexByCursorX(m_XDisplayMax, 0)
                    ' End mirrors Home and steps back one index when the located point lies past
                    ' m_XDisplayMax.
                    If mi_XDataBuf(idx, 0) > m_XDisplayMax Then
                        If idx > 0 Then
                            idx = idx - 1
                        End If
                    End If
                    m_DataCursorX = mi_XDataBuf(idx, 0)
                Case Keys.PageUp
                    Dim mXDispMax, mXDispMin As Double
                    Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                    Dim idx As Integer
                    ' PageUp moves the cursor back by one window length and shifts the window by a
                    ' full length, clamped to m_XMin. Unlike the arrow keys, it ignores
                    ' m_Direction.
                    idx = GetIndexByCursorX(m_DataCursorX - mLen, 0)
                    m_DataCursorX = mi_XDataBuf(idx, 0)
                    mXDispMin = m_XDisplayMin - mLen
                    If mXDispMin < m_XMin Then mXDispMin = m_XMin
                    mXDispMax = mXDispMin + mLen
                    If mXDispMax > m_XMax Then mXDispMax = m_XMax
                    If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                        cstSetXDisplay(mXDispMin, mXDispMax)
                        bRedraw = True
                    End If
                Case Keys.PageDown
                    Dim mXDispMax, mXDispMin As Double
                    Dim mLen As Double = m_XDisplayMax - m_XDisplayMin
                    Dim idx As Integer
                    idx = GetIndexByCursorX(m_DataCursorX + mLen, 0)
                    m_DataCursorX = mi_XDataBuf(idx, 0)
                    ' PageDown shifts the window forward by a full length, clamped to m_XMax, with
                    ' the minimum derived so the length is kept where the range allows.
                    mXDispMax = m_XDisplayMax + mLen
                    If mXDispMax > m_XMax Then mXDispMax = m_XMax
                    mXDispMin = mXDispMax - mLen
                    If mXDispMin < m_XMin Then mXDispMin = m_XMin
                    If mXDispMin = m_XDisplayMin = False Or mXDispMax = m_XDisplayMax = False Then
                        cstSetXDisplay(mXDispMin, mXDispMax)
                        bRedraw = True
                    End If
            End Select

            ' Raised for every key press in mode 2, even when the key changed nothing.
            RaiseEvent cstDataCursorChanged(m_DataCursorX)

            ' A full dynamic redraw is needed only when the X window moved. Otherwise, redrawing
            ' just the cursor image is enough.
            If bRedraw Then
                cstRedrawDynamic()
            Else
                ShowDataCursorImage()
            End If
        End If
    End Sub
End Class
