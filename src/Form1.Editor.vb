Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' InitializeComponent must run before any control is used, because the WithEvents fields stay
    ''' Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization and managed objects must not
        ' be touched.
        If disposing Then
            ' components is only set when the designer created components that need disposing, so
            ' it may be Nothing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The first assignment replaces any selected text with the bullet and leaves the caret
        ' after it. The second then adds the line break behind the bullet. Swapping them would put
        ' the bullet at the start of the new line.
        TextBox1.SelectedText = "◆"
        TextBox1.SelectedText = vbCrLf
        ' Clicking the button takes focus away, so it is handed back to let typing continue at the
        ' caret.
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' File.CreateText overwrites any existing file. The relative name resolves against the
        ' current working directory, which need not be the program folder. The text is written as
        ' UTF-8.
        sw = File.CreateText("data.dat")
        sw.Write(TextBox1.Text)
        ' Close must run before End, because End stops the process at once without closing events,
        ' and unflushed text would be lost.
        sw.Close()
        ' The icon leaves the tray here, on the main thread: left to End, Mono removes it on the
        ' finalizer thread, where that hangs or fails, and Windows leaves it behind in the tray.
        NotifyIcon1.Visible = False
        End
    End Sub

End Class
