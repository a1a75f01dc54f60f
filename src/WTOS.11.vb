' Keeps the form's controls in step: changing CheckBox143 or CheckBox144 turns CheckBox109 on
' unless newconfig is True, and the NumericUpDown15 value is stored as text in newmousespeed. A
' nested comparer orders ListView items by the text of one sub-item column.
Imports System.Math
Imports Configuration_Generator.ZipAndUnzip
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.EventArgs
Imports System.Object

Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox143_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox143.CheckedChanged
        ' This runs whether the box was checked or unchecked, so either change forces CheckBox109
        ' on.
        If Not (CheckBox109.Checked = True) And newconfig = False Then
            CheckBox109.Checked = True
        End If
    End Sub

    Private Sub CheckBox144_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox144.CheckedChanged
        If Not (CheckBox109.Checked = True) And newconfig = False Then
            CheckBox109.Checked = True
        End If
    End Sub

    Private Sub NumericUpDown15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown15.ValueChanged
        ' CStr turns a value of 5 into "5".
        newmousespeed = CStr(NumericUpDown15.Value)
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged


    End Sub

    Private Sub CheckBox130_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox130.CheckedChanged


    End Sub

#Region "ListView Customising"
    Public Class ListViewItemComparer
        Implements IComparer
        ''' <summary>
        ''' Column index into each item's SubItems; index 0 is the item's own text.
        ''' </summary>
        Private col As Integer
        Public Sub New()
            col = 0
        End Sub
        Public Sub New(ByVal column As Integer)
            col = column
        End Sub
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            ' The comparison is by text, so "10" sorts before "9".
            Return [String].Compare(DirectCast(x, ListViewItem).SubItems(col).Text, DirectCast(y, ListViewItem).SubItems(col).Text)
        End Function
    End Class
#End Region

End Class
