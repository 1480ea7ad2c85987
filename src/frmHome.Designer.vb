<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome))
        Me.imgHome_BG = New System.Windows.Forms.PictureBox
        Me.btnInfo = New System.Windows.Forms.PictureBox
        Me.btnExit = New System.Windows.Forms.PictureBox
        Me.btnArea = New System.Windows.Forms.PictureBox
        Me.btnLength = New System.Windows.Forms.PictureBox
        Me.btnPower = New System.Windows.Forms.PictureBox
        Me.btnTemp = New System.Windows.Forms.PictureBox
        Me.btnVelocity = New System.Windows.Forms.PictureBox
        Me.btnBack = New System.Windows.Forms.PictureBox
        Me.btnNext = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'imgHome_BG
        '
        Me.imgHome_BG.Image = CType(resources.GetObject("imgHome_BG.Image"), System.Drawing.Image)
        Me.imgHome_BG.Location = New System.Drawing.Point(0, 0)
        Me.imgHome_BG.Name = "imgHome_BG"
        Me.imgHome_BG.Size = New System.Drawing.Size(480, 800)
        '
        'btnInfo
        '
        Me.btnInfo.Image = CType(resources.GetObject("btnInfo.Image"), System.Drawing.Image)
        Me.btnInfo.Location = New System.Drawing.Point(142, 106)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(75, 70)
        '
        'btnExit
        '
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(269, 105)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 74)
        '
        'btnArea
        '
        Me.btnArea.Image = CType(resources.GetObject("btnArea.Image"), System.Drawing.Image)
        Me.btnArea.Location = New System.Drawing.Point(72, 190)
        Me.btnArea.Name = "btnArea"
        Me.btnArea.Size = New System.Drawing.Size(342, 77)
        '
        'btnLength
        '
        Me.btnLength.Image = CType(resources.GetObject("btnLength.Image"), System.Drawing.Image)
        Me.btnLength.Location = New System.Drawing.Point(73, 302)
        Me.btnLength.Name = "btnLength"
        Me.btnLength.Size = New System.Drawing.Size(342, 75)
        '
        'btnPower
        '
        Me.btnPower.Image = CType(resources.GetObject("btnPower.Image"), System.Drawing.Image)
        Me.btnPower.Location = New System.Drawing.Point(71, 416)
        Me.btnPower.Name = "btnPower"
        Me.btnPower.Size = New System.Drawing.Size(344, 75)
        '
        'btnTemp
        '
        Me.btnTemp.Image = CType(resources.GetObject("btnTemp.Image"), System.Drawing.Image)
        Me.btnTemp.Location = New System.Drawing.Point(70, 531)
        Me.btnTemp.Name = "btnTemp"
        Me.btnTemp.Size = New System.Drawing.Size(345, 73)
        '
        'btnVelocity
        '
        Me.btnVelocity.Image = CType(resources.GetObject("btnVelocity.Image"), System.Drawing.Image)
        Me.btnVelocity.Location = New System.Drawing.Point(71, 644)
        Me.btnVelocity.Name = "btnVelocity"
        Me.btnVelocity.Size = New System.Drawing.Size(344, 74)
        '
        'btnBack
        '
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(1, 716)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(84, 85)
        '
        'btnNext
        '
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Location = New System.Drawing.Point(378, 716)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(100, 85)
        '
        'frmHome
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnVelocity)
        Me.Controls.Add(Me.btnTemp)
        Me.Controls.Add(Me.btnPower)
        Me.Controls.Add(Me.btnLength)
        Me.Controls.Add(Me.btnArea)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.imgHome_BG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmHome"
        Me.Text = "mConvert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgHome_BG As System.Windows.Forms.PictureBox
    Friend WithEvents btnInfo As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.PictureBox
    Friend WithEvents btnArea As System.Windows.Forms.PictureBox
    Friend WithEvents btnLength As System.Windows.Forms.PictureBox
    Friend WithEvents btnPower As System.Windows.Forms.PictureBox
    Friend WithEvents btnTemp As System.Windows.Forms.PictureBox
    Friend WithEvents btnVelocity As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents btnNext As System.Windows.Forms.PictureBox
End Class
