<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome2))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnNext = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.PictureBox()
        Me.btnInfo = New System.Windows.Forms.PictureBox()
        Me.btnWeight = New System.Windows.Forms.PictureBox()
        Me.btnVolume = New System.Windows.Forms.PictureBox()
        Me.btnFrequency = New System.Windows.Forms.PictureBox()
        Me.btnForce = New System.Windows.Forms.PictureBox()
        Me.btnComp = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 800)
        '
        'btnNext
        '
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Location = New System.Drawing.Point(378, 716)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(100, 85)
        '
        'btnBack
        '
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(0, 716)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(84, 85)
        '
        'btnExit
        '
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(269, 105)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 74)
        '
        'btnInfo
        '
        Me.btnInfo.Image = CType(resources.GetObject("btnInfo.Image"), System.Drawing.Image)
        Me.btnInfo.Location = New System.Drawing.Point(142, 106)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(75, 70)
        '
        'btnWeight
        '
        Me.btnWeight.Image = CType(resources.GetObject("btnWeight.Image"), System.Drawing.Image)
        Me.btnWeight.Location = New System.Drawing.Point(69, 644)
        Me.btnWeight.Name = "btnWeight"
        Me.btnWeight.Size = New System.Drawing.Size(345, 75)
        '
        'btnVolume
        '
        Me.btnVolume.Image = CType(resources.GetObject("btnVolume.Image"), System.Drawing.Image)
        Me.btnVolume.Location = New System.Drawing.Point(69, 530)
        Me.btnVolume.Name = "btnVolume"
        Me.btnVolume.Size = New System.Drawing.Size(345, 75)
        '
        'btnFrequency
        '
        Me.btnFrequency.Image = CType(resources.GetObject("btnFrequency.Image"), System.Drawing.Image)
        Me.btnFrequency.Location = New System.Drawing.Point(70, 418)
        Me.btnFrequency.Name = "btnFrequency"
        Me.btnFrequency.Size = New System.Drawing.Size(344, 73)
        '
        'btnForce
        '
        Me.btnForce.Image = CType(resources.GetObject("btnForce.Image"), System.Drawing.Image)
        Me.btnForce.Location = New System.Drawing.Point(71, 302)
        Me.btnForce.Name = "btnForce"
        Me.btnForce.Size = New System.Drawing.Size(343, 74)
        '
        'btnComp
        '
        Me.btnComp.Image = CType(resources.GetObject("btnComp.Image"), System.Drawing.Image)
        Me.btnComp.Location = New System.Drawing.Point(71, 191)
        Me.btnComp.Name = "btnComp"
        Me.btnComp.Size = New System.Drawing.Size(343, 75)
        '
        'frmHome2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.Controls.Add(Me.btnWeight)
        Me.Controls.Add(Me.btnVolume)
        Me.Controls.Add(Me.btnFrequency)
        Me.Controls.Add(Me.btnForce)
        Me.Controls.Add(Me.btnComp)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "frmHome2"
        Me.Text = "mConvert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNext As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.PictureBox
    Friend WithEvents btnInfo As System.Windows.Forms.PictureBox
    Friend WithEvents btnWeight As System.Windows.Forms.PictureBox
    Friend WithEvents btnVolume As System.Windows.Forms.PictureBox
    Friend WithEvents btnFrequency As System.Windows.Forms.PictureBox
    Friend WithEvents btnForce As System.Windows.Forms.PictureBox
    Friend WithEvents btnComp As System.Windows.Forms.PictureBox
End Class
