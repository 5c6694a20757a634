<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SME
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SME))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.miFile = New System.Windows.Forms.MenuItem
        Me.miCalc = New System.Windows.Forms.MenuItem
        Me.miAbout = New System.Windows.Forms.MenuItem
        Me.miExit = New System.Windows.Forms.MenuItem
        Me.cbbike = New System.Windows.Forms.ComboBox
        Me.pbbike = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BikesList = New System.Windows.Forms.ImageList
        Me.btnShow = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblDesc = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miFile)
        '
        'miFile
        '
        Me.miFile.MenuItems.Add(Me.miCalc)
        Me.miFile.MenuItems.Add(Me.miAbout)
        Me.miFile.MenuItems.Add(Me.miExit)
        Me.miFile.Text = "File"
        '
        'miCalc
        '
        Me.miCalc.Text = "Performance Calculator"
        '
        'miAbout
        '
        Me.miAbout.Text = "About"
        '
        'miExit
        '
        Me.miExit.Text = "Exit"
        '
        'cbbike
        '
        Me.cbbike.Items.Add("Please select a bike....")
        Me.cbbike.Items.Add("[SCOOTERS]")
        Me.cbbike.Items.Add("Suzuki AN250 Burgman")
        Me.cbbike.Items.Add("Suzuki AN400 Burgman")
        Me.cbbike.Items.Add("Suzuki AN650 Burgman")
        Me.cbbike.Items.Add("")
        Me.cbbike.Items.Add("[SPORTS TOURING]")
        Me.cbbike.Items.Add("Suzuki GS500F")
        Me.cbbike.Items.Add("Suzuki GSR600")
        Me.cbbike.Items.Add("Suzuki SV650")
        Me.cbbike.Items.Add("Suzuki SV650S")
        Me.cbbike.Items.Add("Suzuki GSX750F")
        Me.cbbike.Items.Add("Suzuki SV1000")
        Me.cbbike.Items.Add("Suzuki SV1000S")
        Me.cbbike.Items.Add("Suzuki Bandit1200S")
        Me.cbbike.Items.Add("Suzuki GSX1400")
        Me.cbbike.Items.Add("")
        Me.cbbike.Items.Add("[DUAL PURPOSE]")
        Me.cbbike.Items.Add("Suzuki DL650 V-Strom")
        Me.cbbike.Items.Add("Suzuki DL1000 V-Strom")
        Me.cbbike.Items.Add("")
        Me.cbbike.Items.Add("[SUPERSPORT]")
        Me.cbbike.Items.Add("Suzuki GSXR600")
        Me.cbbike.Items.Add("Suzuki GSXR750")
        Me.cbbike.Items.Add("Suzuki GSXR1000")
        Me.cbbike.Items.Add("Suzuki GSXR1300 Hayabusa")
        Me.cbbike.Items.Add("")
        Me.cbbike.Items.Add("[CRUISER]")
        Me.cbbike.Items.Add("Suzuki VL250 Intruder")
        Me.cbbike.Items.Add("Suzuki C50 Boulevard")
        Me.cbbike.Items.Add("Suzuki M50 Boulevard")
        Me.cbbike.Items.Add("Suzuki C90 Boulevard")
        Me.cbbike.Items.Add("Suzuki M109R Boulevard")
        Me.cbbike.Location = New System.Drawing.Point(0, 116)
        Me.cbbike.Name = "cbbike"
        Me.cbbike.Size = New System.Drawing.Size(157, 22)
        Me.cbbike.TabIndex = 0
        '
        'pbbike
        '
        Me.pbbike.Location = New System.Drawing.Point(3, 13)
        Me.pbbike.Name = "pbbike"
        Me.pbbike.Size = New System.Drawing.Size(154, 97)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 17)
        Me.Label1.Text = "Suzuki Pocket Motorcyclopedia"
        '
        'BikesList
        '
        Me.BikesList.ImageSize = New System.Drawing.Size(154, 97)
        Me.BikesList.Images.Clear()
        Me.BikesList.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource7"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource8"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource9"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource10"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource11"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource12"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource13"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource14"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource15"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource16"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource17"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource18"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource19"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource20"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource21"), System.Drawing.Image))
        Me.BikesList.Images.Add(CType(resources.GetObject("resource22"), System.Drawing.Image))
        '
        'btnShow
        '
        Me.btnShow.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnShow.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnShow.Location = New System.Drawing.Point(163, 11)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(72, 20)
        Me.btnShow.TabIndex = 5
        Me.btnShow.Text = "&Show"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnExit.Location = New System.Drawing.Point(163, 37)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 20)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "E&xit"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Specifications:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.Controls.Add(Me.lblDesc)
        Me.Panel2.Location = New System.Drawing.Point(0, 184)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 84)
        '
        'lblDesc
        '
        Me.lblDesc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblDesc.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDesc.Location = New System.Drawing.Point(3, 0)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(234, 84)
        Me.lblDesc.Text = resources.GetString("lblDesc.Text")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(0, 164)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 17)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gold
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.btnShow)
        Me.Panel4.Controls.Add(Me.btnExit)
        Me.Panel4.Controls.Add(Me.pbbike)
        Me.Panel4.Controls.Add(Me.cbbike)
        Me.Panel4.Location = New System.Drawing.Point(0, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(240, 141)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(165, 63)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 78)
        '
        'SME
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Menu = Me.mainMenu1
        Me.Name = "SME"
        Me.Text = "Motorcyclopedia"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbbike As System.Windows.Forms.ComboBox
    Friend WithEvents pbbike As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BikesList As System.Windows.Forms.ImageList
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents miFile As System.Windows.Forms.MenuItem
    Friend WithEvents miCalc As System.Windows.Forms.MenuItem
    Friend WithEvents miAbout As System.Windows.Forms.MenuItem
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
End Class
