<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome3))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnNext = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.PictureBox()
        Me.btnInfo = New System.Windows.Forms.PictureBox()
        Me.btnTorque = New System.Windows.Forms.PictureBox()
        Me.btnPressure = New System.Windows.Forms.PictureBox()
        Me.btnEnergy = New System.Windows.Forms.PictureBox()
        Me.btnCook = New System.Windows.Forms.PictureBox()
        Me.btnAccel = New System.Windows.Forms.PictureBox()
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
        Me.btnNext.Location = New System.Drawing.Point(378, 715)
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
        'btnTorque
        '
        Me.btnTorque.Image = CType(resources.GetObject("btnTorque.Image"), System.Drawing.Image)
        Me.btnTorque.Location = New System.Drawing.Point(69, 645)
        Me.btnTorque.Name = "btnTorque"
        Me.btnTorque.Size = New System.Drawing.Size(344, 74)
        '
        'btnPressure
        '
        Me.btnPressure.Image = CType(resources.GetObject("btnPressure.Image"), System.Drawing.Image)
        Me.btnPressure.Location = New System.Drawing.Point(70, 531)
        Me.btnPressure.Name = "btnPressure"
        Me.btnPressure.Size = New System.Drawing.Size(343, 74)
        '
        'btnEnergy
        '
        Me.btnEnergy.Image = CType(resources.GetObject("btnEnergy.Image"), System.Drawing.Image)
        Me.btnEnergy.Location = New System.Drawing.Point(72, 418)
        Me.btnEnergy.Name = "btnEnergy"
        Me.btnEnergy.Size = New System.Drawing.Size(341, 72)
        '
        'btnCook
        '
        Me.btnCook.Image = CType(resources.GetObject("btnCook.Image"), System.Drawing.Image)
        Me.btnCook.Location = New System.Drawing.Point(71, 303)
        Me.btnCook.Name = "btnCook"
        Me.btnCook.Size = New System.Drawing.Size(342, 72)
        '
        'btnAccel
        '
        Me.btnAccel.Image = CType(resources.GetObject("btnAccel.Image"), System.Drawing.Image)
        Me.btnAccel.Location = New System.Drawing.Point(71, 191)
        Me.btnAccel.Name = "btnAccel"
        Me.btnAccel.Size = New System.Drawing.Size(342, 75)
        '
        'frmHome3
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.Controls.Add(Me.btnTorque)
        Me.Controls.Add(Me.btnPressure)
        Me.Controls.Add(Me.btnEnergy)
        Me.Controls.Add(Me.btnCook)
        Me.Controls.Add(Me.btnAccel)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "frmHome3"
        Me.Text = "mConvert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNext As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.PictureBox
    Friend WithEvents btnInfo As System.Windows.Forms.PictureBox
    Friend WithEvents btnTorque As System.Windows.Forms.PictureBox
    Friend WithEvents btnPressure As System.Windows.Forms.PictureBox
    Friend WithEvents btnEnergy As System.Windows.Forms.PictureBox
    Friend WithEvents btnCook As System.Windows.Forms.PictureBox
    Friend WithEvents btnAccel As System.Windows.Forms.PictureBox
End Class
