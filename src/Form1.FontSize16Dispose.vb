' Switches the form's three text boxes to 16-point text from a menu item, and frees the form's
' component container when the form is disposed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具的必要項

    Private Sub ToolStripSplitButton2_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.ButtonClick

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Label2.Text = 16
        ' The clicked item hides itself and items 7 and 9 are shown. Each box keeps TextBox1's
        ' font family, so TextBox2 and TextBox3 match it.
        ToolStripMenuItem7.Visible = True : ToolStripMenuItem9.Visible = True : ToolStripMenuItem3.Visible = False : TextBox1.Font = New Font(TextBox1.Font.FontFamily, 16) : TextBox2.Font = New Font(TextBox1.Font.FontFamily, 16) : TextBox3.Font = New Font(TextBox1.Font.FontFamily, 16)
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
