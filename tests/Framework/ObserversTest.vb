Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.Observers
Imports Xunit

''' <summary>
''' Tests in the same xUnit collection never run in parallel with each other, which keeps the
''' WinForms tests apart.
''' </summary>
<Collection("WinForms")>
Public Class ObserversTest

    ''' <summary>A company combo as the screens use it: its selection is the argument.</summary>
    Private Class CompanyCmb
        Inherits clsCmbSubject
        ''' <summary>
        ''' An empty table when nothing is selected and one row carrying the selected GLN otherwise;
        ''' the chain treats the empty table as the signal to reset its observers.
        ''' </summary>
        Protected Overrides Function PfCreateArg() As dsDao.ObserverArgsDataTable
            Dim oArg As New dsDao.ObserverArgsDataTable
            If Me.SelectedIndex >= 0 Then
                Dim oRow As dsDao.ObserverArgsRow = oArg.NewObserverArgsRow
                oRow.百貨店企業ＧＬＮ = Me.SelectedItem.ToString()
                oArg.AddObserverArgsRow(oRow)
            End If
            Return oArg
        End Function
    End Class

    ''' <summary>A store combo: observer of the company, subject of its own observers.</summary>
    Private Class StoreCmb
        Inherits CompanyCmb
        Implements IObserver
        ''' <summary>
        ''' Reads poArg(0), so it relies on a non-empty argument. Setting SelectedIndex to 0 makes
        ''' this combo, as a subject, pass "&lt;GLN&gt;-店1" on to its own observers.
        ''' </summary>
        Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
            Me.Items.Clear()
            Me.Items.Add(poArg(0).百貨店企業ＧＬＮ & "-店1")
            Me.SelectedIndex = 0
        End Sub
        ''' <summary>
        ''' Clears its own items and then resets its own observers through moSubject, so a reset
        ''' travels down the chain just as a selection does.
        ''' </summary>
        Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
            Me.Items.Clear()
            moSubject.CsInitObservers()
        End Sub
    End Class

    Private Class Recorder
        Implements IObserver
        ''' <summary>
        ''' Records the last value and how many resets arrived, so the test can check the end of the
        ''' chain.
        ''' </summary>
        Public LastGln As String = Nothing
        Public InitCount As Integer = 0
        Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
            LastGln = poArg(0).百貨店企業ＧＬＮ
        End Sub
        Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
            LastGln = Nothing
            InitCount += 1
        End Sub
    End Class

    <Fact>
    Public Sub ComboSelectionReachesTheWholeChainAndClearingResetsIt()
        Using oCompany As New CompanyCmb, oStore As New StoreCmb
            Dim oEnd As New Recorder
            oCompany.Items.AddRange(New Object() {"4900000000001", "4900000000002"})
            oCompany.AddObserver(oStore)
            oStore.AddObserver(oEnd)

            ' Selecting index 1 sends "4900000000002" to the store combo, which fills
            ' "4900000000002-店1" and selects it. That value, not the company GLN, is what reaches
            ' oEnd.
            oCompany.SelectedIndex = 1
            Assert.Equal("4900000000002-店1", oStore.SelectedItem)
            Assert.Equal("4900000000002-店1", oEnd.LastGln)

            ' No selection: an empty argument puts every observer back to its start state.
            oCompany.SelectedIndex = -1
            ' The store was emptied and oEnd was reset exactly once, so the reset reached the end
            ' of the chain.
            Assert.Equal(0, oStore.Items.Count)
            Assert.Null(oEnd.LastGln)
            Assert.Equal(1, oEnd.InitCount)
        End Using
    End Sub

    ''' <summary>A 品別 cell: its value is the argument.</summary>
    Private Class HinCell
        Inherits clsTclCmbSubject
        ''' <summary>
        ''' Always one row; if the cell value is Nothing, Convert.ToString gives an empty string.
        ''' </summary>
        Protected Overrides Function PfCreateArg() As dsDao.ObserverArgsDataTable
            Dim oArg As New dsDao.ObserverArgsDataTable
            Dim oRow As dsDao.ObserverArgsRow = oArg.NewObserverArgsRow
            oRow.品別番号 = Convert.ToString(Me.Value)
            oArg.AddObserverArgsRow(oRow)
            Return oArg
        End Function
    End Class

    ''' <summary>A dependent cell that shows the 品別番号 it is told.</summary>
    Private Class ShowCell
        Inherits TextBoxCell
        Implements IObserver
        ''' <summary>
        ''' Writes the prefixed number into this cell, so the test can see which cells were told.
        ''' </summary>
        Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
            Me.Value = "品別:" & poArg(0).品別番号
        End Sub
        Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
            Me.Value = Nothing
        End Sub
    End Class

    <Fact>
    Public Sub GridComboCellTellsOnlyTheObserversOfItsOwnRow()
        Using oGrid As New GcMultiRow
            Dim oTemplate As New Template
            oTemplate.Row.Cells.Add(New HinCell With {.Name = "Cmb_Hin"})
            oTemplate.Row.Cells.Add(New ShowCell With {.Name = "Txt_Show"})
            oGrid.Template = oTemplate
            oGrid.Rows.Add()
            oGrid.Rows.Add()
            ' The handler is a shared method, so one subscription serves every HinCell in the
            ' grid.
            AddHandler oGrid.CellValueChanged, New EventHandler(Of CellEventArgs)(AddressOf clsTclCmbSubject.CsCellValueChanged)
            For i As Integer = 0 To 1
                ' Each row's combo is linked only to the Txt_Show cell of the same row.
                DirectCast(oGrid.Rows(i).Cells("Cmb_Hin"), HinCell).AddObserver(oGrid.Rows(i).Cells("Txt_Show"))
            Next

            ' Only row 1 changes, so row 0's Txt_Show keeps its starting Nothing.
            oGrid.Rows(1).Cells("Cmb_Hin").Value = "012"

            Assert.Equal("品別:012", oGrid.Rows(1).Cells("Txt_Show").Value)
            Assert.Null(oGrid.Rows(0).Cells("Txt_Show").Value)
        End Using
    End Sub

End Class
