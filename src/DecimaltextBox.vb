''' <summary>
''' Text box accepting only digits, control keys and one decimal point, which also swallows Insert
''' and Ctrl+V and stays read-only while the right button is held.
''' </summary>
Friend Class DecimaltextBox
    Inherits TextBox

    Public Sub New()
        MyBase.New()
    End Sub

    Private Sub textBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown, MyBase.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then Me.ReadOnly = True
    End Sub

    Private Sub textBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp, MyBase.MouseUp
        ' Any button release lifts the read-only lock set by a right-button press.
        Me.ReadOnly = False
    End Sub

    Private Sub textBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown, MyBase.KeyDown
        If e.KeyValue = Keys.Insert Then
            e.Handled = True
        End If
    End Sub

    Private Sub textBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress, MyBase.KeyPress
        Dim isctrlV As Integer = Convert.ToInt32(e.KeyChar)
        'ctrl+v in a separate integer.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or (e.KeyChar = "." And Not Text.Contains("."))) Or isctrlV = 22 Then
            ' Ctrl+V arrives as control character 22, which passes IsControl, so only the separate
            ' code check rejects it; a "." typed when Text already holds one is dropped too.
            e.Handled = True
        End If
    End Sub
End Class
