''' <summary>Mouse clicks and keys as the message loop hands them to a screen's grid (the screens' tests share them).</summary>
Friend Module GridInput

    ''' <summary>A left click as the window system hands it to a control (press and release), at a point of it.</summary>
    Friend Sub ClickAt(ByVal poControl As Control, ByVal ptAt As Point)
        For Each iMsg As Integer In {&H201, &H202}
            Dim oArgs As Object() = {Message.Create(poControl.Handle, iMsg, New IntPtr(If(iMsg = &H201, 1, 0)), New IntPtr((ptAt.Y << 16) Or ptAt.X))}
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(poControl, oArgs)
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>A click as the mouse gives it to the grid, in the middle of a cell of a row.</summary>
    Friend Sub ClickCell(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal piRow As Integer, ByVal psCell As String)
        Dim oInner As DataGridView = poGrid.Controls.OfType(Of DataGridView)().First()
        Dim oRect As Rectangle = oInner.GetCellDisplayRectangle(oInner.Columns(psCell).Index, piRow, False)
        ClickAt(oInner, New Point(oRect.X + oRect.Width \ 2, oRect.Y + oRect.Height \ 2))
    End Sub

    ''' <summary>Tab as the message loop hands it to the focused control (the cell's editing box, else the grid).</summary>
    Friend Sub PressTab(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow)
        Dim oFocused As Control = If(poGrid.EditingControl, poGrid.Controls(0))
        Dim oMsg As Message = Message.Create(oFocused.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero)
        oFocused.PreProcessMessage(oMsg)
        Application.DoEvents()
    End Sub

    ''' <summary>A key as the message loop hands it to the grid (it keeps the focus while a list cell is open).</summary>
    Friend Sub PressKeyOnGrid(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal peKey As Keys)
        Dim oInner As DataGridView = poGrid.Controls.OfType(Of DataGridView)().First()
        Dim oMsg As Message = Message.Create(oInner.Handle, &H100, New IntPtr(peKey), IntPtr.Zero)
        If Not oInner.PreProcessMessage(oMsg) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oInner, {oMsg})
        Application.DoEvents()
    End Sub

    ''' <summary>Keys as the message loop hands them to the current cell's editing control (key down, then its character).</summary>
    Friend Sub TypeKeys(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal psKeys As String)
        Dim oWndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each cKey As Char In psKeys
            oWndProc.Invoke(poGrid.EditingControl, {Message.Create(poGrid.EditingControl.Handle, &H100, New IntPtr(AscW(cKey)), IntPtr.Zero)})
            oWndProc.Invoke(poGrid.EditingControl, {Message.Create(poGrid.EditingControl.Handle, &H102, New IntPtr(AscW(cKey)), IntPtr.Zero)})
        Next
    End Sub

End Module
