<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.imgInfo_BG = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        Me.btnDisclaimer = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'imgInfo_BG
        '
        Me.imgInfo_BG.Image = CType(resources.GetObject("imgInfo_BG.Image"), System.Drawing.Image)
        Me.imgInfo_BG.Location = New System.Drawing.Point(0, 0)
        Me.imgInfo_BG.Name = "imgInfo_BG"
        Me.imgInfo_BG.Size = New System.Drawing.Size(480, 800)
        '
        'btnBack
        '
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(0, 0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(78, 73)
        '
        'btnDisclaimer
        '
        Me.btnDisclaimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDisclaimer.Image = CType(resources.GetObject("btnDisclaimer.Image"), System.Drawing.Image)
        Me.btnDisclaimer.Location = New System.Drawing.Point(59, 676)
        Me.btnDisclaimer.Name = "btnDisclaimer"
        Me.btnDisclaimer.Size = New System.Drawing.Size(347, 82)
        '
        'frmInfo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDisclaimer)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.imgInfo_BG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "frmInfo"
        Me.Text = "mConvert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgInfo_BG As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents btnDisclaimer As System.Windows.Forms.PictureBox
End Class
