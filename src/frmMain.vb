' Menu handlers open child windows inside this form: each click creates a new instance of one form
' type, makes this form its MDI parent and shows it. Repeated clicks therefore open several
' windows, and On Error Resume Next lets each handler skip any failing step silently.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MNUI11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUI11.Click
        On Error Resume Next
        Dim Frm As New frmSkins1
        ' Setting MdiParent before Show makes the child appear inside this form's client area, not
        ' as a separate top-level window.
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    Private Sub MNUI12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUI12.Click
        On Error Resume Next
        Dim Frm As New Form3
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    Private Sub MNUI13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUI13.Click
        On Error Resume Next
        Dim Frm As New Form4
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    Private Sub MNUI14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUI14.Click
        On Error Resume Next
        Dim Frm As New frmSkins4
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    Private Sub MNUI15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUI15.Click
        On Error Resume Next
        Dim Frm As New frmSkins5
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

End Class
