' Windows Forms ComboBox counterparts of the MultiRow combo helpers. CsCmbSelectNini selects index
' 0 and CsCmbSelectHissu selects index 1. Either acts only when the box has items, a DataSource
' and exactly two entries; otherwise the selection is left unchanged.
Imports System.Windows.Forms

Public Class clsUICommonUtil

    ''' <summary>
    ''' コンボボックス単一選択、未選択切り替え（選択されない）
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <remarks></remarks>
    Public Shared Sub CsCmbSelectNini(ByRef poCmb As System.Windows.Forms.ComboBox)
        ChangeSelected(poCmb, 0)
    End Sub

    ''' <summary>
    ''' コンボボックス単一選択、選択状態切り替え（必ず選択される）
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <remarks></remarks>
    Public Shared Sub CsCmbSelectHissu(ByRef poCmb As System.Windows.Forms.ComboBox)
        ChangeSelected(poCmb, 1)
    End Sub

    ''' <summary>
    ''' コンボボックス単一選択、未選択/選択状態切り替え
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <remarks></remarks>
    Private Shared Sub ChangeSelected(ByRef poCmb As System.Windows.Forms.ComboBox, ByVal pintSelectedIndex As Integer)

        If CheckCmbBox(poCmb) = False Then
            Exit Sub
        End If
        ' With two items, index 0 is the first entry and index 1 the second; any other count
        ' leaves SelectedIndex as it is.
        If (poCmb.Items.Count = 2) Then
            poCmb.SelectedIndex = pintSelectedIndex
        End If


    End Sub


    ''' <summary>
    ''' コンボボックスのチェック
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <returns>チェックOK：True NG:False</returns>
    ''' <remarks></remarks>
    Private Shared Function CheckCmbBox(ByVal poCmb As ComboBox) As Boolean

        ' The item count is tested before DataSource, so an empty box fails even when bound, and a
        ' box filled without a DataSource also fails.
        If (poCmb Is Nothing) Then
            Return False
        ElseIf (poCmb.Items.Count = 0) Then
            Return False
        ElseIf (poCmb.DataSource Is Nothing) Then
            Return False
        Else
            Return True
        End If

    End Function

End Class
