<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.mainPanel = New System.Windows.Forms.Panel()
        Me.drawBox = New Paintbear.PaintbearImage()
        Me.statusLbl = New System.Windows.Forms.Label()
        Me.mainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem15})
        Me.MenuItem1.Text = "&File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.MenuItem2.Text = "&Open..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Paintbear-&Status"
        '
        'MenuItem15
        '
        Me.MenuItem15.Enabled = False
        Me.MenuItem15.Index = 2
        Me.MenuItem15.Text = "(no image opened)"
        '
        'mainPanel
        '
        Me.mainPanel.Controls.Add(Me.drawBox)
        Me.mainPanel.Location = New System.Drawing.Point(0, 0)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(640, 400)
        '
        'drawBox
        '
        Me.drawBox.Location = New System.Drawing.Point(0, 0)
        Me.drawBox.Name = "drawBox"
        Me.drawBox.Size = New System.Drawing.Size(640, 400)
        '
        'statusLbl
        '
        Me.statusLbl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusLbl.Name = "statusLbl"
        Me.statusLbl.Size = New System.Drawing.Size(640, 20)
        '
        'frmMain
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.statusLbl)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "Paintbear 0.9(bt09t)"
        Me.mainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents mainPanel As System.Windows.Forms.Panel
    Friend WithEvents drawBox As Paintbear.PaintbearImage
    Friend WithEvents statusLbl As System.Windows.Forms.Label
End Class
