' Shows a menu of book PDFs. Chapter buttons C1 to C13 slide left on each Timer1 tick until they
' line up at x 170, and then the cover, introduction, index and exit buttons appear. Each chapter
' click passes its number to LoadChapter, which opens Chapters\C<n>.pdf from the startup folder
' with the system's default handler. The cover, introduction, index and full-book handlers repeat
' that pattern with fixed file names. On load, a browser control is filled with HTML that embeds
' Eng3.swf when that file exists.
Option Strict On

Public Class Form4
    ''' <summary>
    ''' Pixels the chapter buttons have travelled. It starts at 0, grows by 10 on every Timer1 tick,
    ''' and is never reset here.
    ''' </summary>
    Dim X As Integer
    ''' <summary>
    ''' Builds the path from the number, so 3 gives StartupPath\Chapters\C3.pdf. A missing file
    ''' exits quietly, and any runtime error from Dir or Process.Start jumps to Z to show the viewer
    ''' message.
    ''' </summary>
    Private Sub LoadChapter(ByVal CNum As Integer)
        On Error GoTo Z
        If Dir(Application.StartupPath & "\Chapters\C" & CNum & ".pdf", FileAttribute.Normal) = "" Then Exit Sub
        System.Diagnostics.Process.Start(Application.StartupPath & "\Chapters\C" & CNum & ".pdf")
' Z is reached both on error and by falling through after a successful start. Err.Number is 0 in
' the second case, so the message appears only after a failure.
Z:
        If Err.Number <> 0 Then MsgBox("You do not have a PDF viewer installed on your computer, so we recommend that you install Adobe Reader.", MsgBoxStyle.ApplicationModal Or MsgBoxStyle.Critical)
    End Sub
    Private Sub C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1.Click
        LoadChapter(1)
    End Sub
    ''' <summary>
    ''' Same check-then-start pattern as LoadChapter, with the fixed name Cover.pdf.
    ''' </summary>
    Private Sub Cover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cover.Click
        On Error GoTo Z
        If Dir(Application.StartupPath & "\Chapters\Cover.pdf", FileAttribute.Normal) = "" Then Exit Sub
        System.Diagnostics.Process.Start(Application.StartupPath & "\Chapters\Cover.pdf")
Z:
        If Err.Number <> 0 Then MsgBox("You do not have a PDF viewer installed on your computer, so we recommend that you install Adobe Reader.", MsgBoxStyle.ApplicationModal Or MsgBoxStyle.Critical)
    End Sub
    ''' <summary>
    ''' Same pattern, with the fixed name Introduction.pdf.
    ''' </summary>
    Private Sub Introduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Introduction.Click
        On Error GoTo Z
        If Dir(Application.StartupPath & "\Chapters\Introduction.pdf", FileAttribute.Normal) = "" Then Exit Sub
        System.Diagnostics.Process.Start(Application.StartupPath & "\Chapters\Introduction.pdf")
Z:
        If Err.Number <> 0 Then MsgBox("You do not have a PDF viewer installed on your computer, so we recommend that you install Adobe Reader.", MsgBoxStyle.ApplicationModal Or MsgBoxStyle.Critical)
    End Sub
    ''' <summary>
    ''' Same pattern, with the fixed name Index.pdf.
    ''' </summary>
    Private Sub Index_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Index.Click
        On Error GoTo Z
        If Dir(Application.StartupPath & "\Chapters\Index.pdf", FileAttribute.Normal) = "" Then Exit Sub
        System.Diagnostics.Process.Start(Application.StartupPath & "\Chapters\Index.pdf")
Z:
        If Err.Number <> 0 Then MsgBox("You do not have a PDF viewer installed on your computer, so we recommend that you install Adobe Reader.", MsgBoxStyle.ApplicationModal Or MsgBoxStyle.Critical)
    End Sub
    Private Sub C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2.Click
        LoadChapter(2)
    End Sub
    Private Sub C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3.Click
        LoadChapter(3)
    End Sub
    Private Sub C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4.Click
        LoadChapter(4)
    End Sub
    Private Sub C5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5.Click
        LoadChapter(5)
    End Sub
    Private Sub C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6.Click
        LoadChapter(6)
    End Sub
    Private Sub C7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7.Click
        LoadChapter(7)
    End Sub
    Private Sub C8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C8.Click
        LoadChapter(8)
    End Sub
    Private Sub C9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9.Click
        LoadChapter(9)
    End Sub
    Private Sub C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        LoadChapter(10)
    End Sub
    Private Sub C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.Click
        LoadChapter(11)
    End Sub
    Private Sub C12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C12.Click
        LoadChapter(12)
    End Sub
    Private Sub C13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C13.Click
        LoadChapter(13)
    End Sub
    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Dir(Application.StartupPath & "\Eng3.swf", FileAttribute.Normal) = "" Then Exit Sub
        ' OpenNew(False) starts a fresh document without adding a history entry, so the Write
        ' below replaces whatever the control showed before.
        WebBrowser1.Document.OpenNew(False)
        ' Embeds Eng3.swf from the startup folder as a 558 by 72 object with zero margins, so it
        ' fills the control edge to edge. The startup path is concatenated straight into the
        ' markup.
        WebBrowser1.Document.Write("<html><body topmargin='0' leftmargin='0' rightmargin='0' bottommargin='0' marginwidth='0' marginheight='0'><OBJECT CLASSID='clsid:D27CDB6E-AE6D-11cf-96B8-444553540000' WIDTH='558' HEIGHT='72' CODEBASE='http://active.macromedia.com/flash5/cabs/swflash.cab#version=5,0,0,0'><PARAM NAME=movie VALUE='" & Application.StartupPath & "\Eng3.swf'><PARAM NAME=loop VALUE=true><PARAM NAME=quality VALUE=Best><param name='menu' value='false'><EMBED SRC='" & Application.StartupPath & "\Eng3.swf' WIDTH=558 HEIGHT=72 quality=Best loop=false TYPE='application/x-shockwave-flash' PLUGINSPAGE='http://www.macromedia.com/shockwave/download/index.cgi?P1_Prod_Version=ShockwaveFlash' menu='false'></EMBED></OBJECT></body></html>")
    End Sub
  
    ''' <summary>
    ''' Each button's new x is a base minus X, with bases stepping by 10, which staggers the
    ''' buttons. C1 settles at 170 when X is 420 (590 - 420), and C13 settles when X is 540. A
    ''' button moves only while its current x exceeds 170, so it stays put once it arrives.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        X = X + 10
        If C1.Location.X > 170 Then C1.Location = New Point(590 - X, C1.Location.Y)
        If C2.Location.X > 170 Then C2.Location = New Point(600 - X, C2.Location.Y)
        If C3.Location.X > 170 Then C3.Location = New Point(610 - X, C3.Location.Y)
        If C4.Location.X > 170 Then C4.Location = New Point(620 - X, C4.Location.Y)
        If C5.Location.X > 170 Then C5.Location = New Point(630 - X, C5.Location.Y)
        If C6.Location.X > 170 Then C6.Location = New Point(640 - X, C6.Location.Y)
        If C7.Location.X > 170 Then C7.Location = New Point(650 - X, C7.Location.Y)
        If C8.Location.X > 170 Then C8.Location = New Point(660 - X, C8.Location.Y)
        If C9.Location.X > 170 Then C9.Location = New Point(670 - X, C9.Location.Y)
        If C10.Location.X > 170 Then C10.Location = New Point(680 - X, C10.Location.Y)
        If C11.Location.X > 170 Then C11.Location = New Point(690 - X, C11.Location.Y)
        If C12.Location.X > 170 Then C12.Location = New Point(700 - X, C12.Location.Y)
        If C13.Location.X > 170 Then C13.Location = New Point(710 - X, C13.Location.Y)
        ' The single-line If guards all four assignments after the colons. With 10-pixel steps C13
        ' lands exactly on 170, and the buttons are set visible again on every later tick.
        If C13.Location.X = 170 Then Cover.Visible = True : Introduction.Visible = True : Index.Visible = True : Button1.Visible = True
    End Sub
    ''' <summary>
    ''' End stops the whole process at once rather than just closing this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    ''' <summary>
    ''' C14 opens through LoadChapter, but Timer1_Tick does not move it.
    ''' </summary>
    Private Sub C14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C14.Click
        LoadChapter(14)
    End Sub
    ''' <summary>
    ''' Opens Chapters\Full.pdf with the same check-then-start pattern. Like C14, this button is not
    ''' among those the timer reveals.
    ''' </summary>
    Private Sub Full_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Full.Click
        On Error GoTo Z
        If Dir(Application.StartupPath & "\Chapters\Full.pdf", FileAttribute.Normal) = "" Then Exit Sub
        System.Diagnostics.Process.Start(Application.StartupPath & "\Chapters\Full.pdf")
Z:
        If Err.Number <> 0 Then MsgBox("You do not have a PDF viewer installed on your computer, so we recommend that you install Adobe Reader.", MsgBoxStyle.ApplicationModal Or MsgBoxStyle.Critical)
    End Sub
End Class
