<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class percal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(percal))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblPPS = New System.Windows.Forms.Label
        Me.lblPBHP = New System.Windows.Forms.Label
        Me.lblPHP = New System.Windows.Forms.Label
        Me.lblPKW = New System.Windows.Forms.Label
        Me.lblOIP = New System.Windows.Forms.Label
        Me.lblOFT = New System.Windows.Forms.Label
        Me.lblOKG = New System.Windows.Forms.Label
        Me.lblONM = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbTorque = New System.Windows.Forms.ComboBox
        Me.cbPower = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTorq = New System.Windows.Forms.TextBox
        Me.txtPower = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(71, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 65)
        Me.Label5.Text = "This program can be used to calculate power and torque values in 8 units of measu" & _
            "rement"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 49)
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnExit.Location = New System.Drawing.Point(165, 245)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 20)
        Me.btnExit.TabIndex = 61
        Me.btnExit.Text = "&Back"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnClear.Location = New System.Drawing.Point(87, 245)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(72, 20)
        Me.btnClear.TabIndex = 60
        Me.btnClear.Text = "C&lear"
        '
        'btnCalc
        '
        Me.btnCalc.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnCalc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCalc.Location = New System.Drawing.Point(9, 245)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(72, 20)
        Me.btnCalc.TabIndex = 59
        Me.btnCalc.Text = "&Calculate"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(186, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 20)
        Me.Label17.Text = "PS"
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(186, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 20)
        Me.Label18.Text = "BHP"
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(186, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 20)
        Me.Label19.Text = "HP"
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(186, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 20)
        Me.Label20.Text = "KW"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(74, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 20)
        Me.Label13.Text = "in-P"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(74, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 20)
        Me.Label14.Text = "ft-P"
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(74, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 20)
        Me.Label15.Text = "kg-F"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(74, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 20)
        Me.Label16.Text = "NM"
        '
        'lblPPS
        '
        Me.lblPPS.ForeColor = System.Drawing.Color.Red
        Me.lblPPS.Location = New System.Drawing.Point(123, 72)
        Me.lblPPS.Name = "lblPPS"
        Me.lblPPS.Size = New System.Drawing.Size(57, 20)
        Me.lblPPS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPBHP
        '
        Me.lblPBHP.ForeColor = System.Drawing.Color.Red
        Me.lblPBHP.Location = New System.Drawing.Point(123, 52)
        Me.lblPBHP.Name = "lblPBHP"
        Me.lblPBHP.Size = New System.Drawing.Size(57, 20)
        Me.lblPBHP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPHP
        '
        Me.lblPHP.ForeColor = System.Drawing.Color.Red
        Me.lblPHP.Location = New System.Drawing.Point(123, 32)
        Me.lblPHP.Name = "lblPHP"
        Me.lblPHP.Size = New System.Drawing.Size(57, 20)
        Me.lblPHP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPKW
        '
        Me.lblPKW.ForeColor = System.Drawing.Color.Red
        Me.lblPKW.Location = New System.Drawing.Point(123, 12)
        Me.lblPKW.Name = "lblPKW"
        Me.lblPKW.Size = New System.Drawing.Size(57, 20)
        Me.lblPKW.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOIP
        '
        Me.lblOIP.ForeColor = System.Drawing.Color.Red
        Me.lblOIP.Location = New System.Drawing.Point(14, 72)
        Me.lblOIP.Name = "lblOIP"
        Me.lblOIP.Size = New System.Drawing.Size(57, 20)
        Me.lblOIP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOFT
        '
        Me.lblOFT.ForeColor = System.Drawing.Color.Red
        Me.lblOFT.Location = New System.Drawing.Point(14, 52)
        Me.lblOFT.Name = "lblOFT"
        Me.lblOFT.Size = New System.Drawing.Size(57, 20)
        Me.lblOFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOKG
        '
        Me.lblOKG.ForeColor = System.Drawing.Color.Red
        Me.lblOKG.Location = New System.Drawing.Point(14, 32)
        Me.lblOKG.Name = "lblOKG"
        Me.lblOKG.Size = New System.Drawing.Size(57, 20)
        Me.lblOKG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblONM
        '
        Me.lblONM.ForeColor = System.Drawing.Color.Red
        Me.lblONM.Location = New System.Drawing.Point(14, 12)
        Me.lblONM.Name = "lblONM"
        Me.lblONM.Size = New System.Drawing.Size(57, 20)
        Me.lblONM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(141, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 20)
        Me.Label4.Text = "IN"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(141, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 20)
        Me.Label3.Text = "IN"
        '
        'cbTorque
        '
        Me.cbTorque.ForeColor = System.Drawing.Color.Black
        Me.cbTorque.Items.Add("NM")
        Me.cbTorque.Items.Add("kg-F")
        Me.cbTorque.Items.Add("ft-P")
        Me.cbTorque.Items.Add("in-P")
        Me.cbTorque.Location = New System.Drawing.Point(164, 29)
        Me.cbTorque.Name = "cbTorque"
        Me.cbTorque.Size = New System.Drawing.Size(56, 22)
        Me.cbTorque.TabIndex = 58
        '
        'cbPower
        '
        Me.cbPower.ForeColor = System.Drawing.Color.Black
        Me.cbPower.Items.Add("KW")
        Me.cbPower.Items.Add("HP")
        Me.cbPower.Items.Add("BHP")
        Me.cbPower.Items.Add("PS")
        Me.cbPower.Location = New System.Drawing.Point(164, 4)
        Me.cbPower.Name = "cbPower"
        Me.cbPower.Size = New System.Drawing.Size(56, 22)
        Me.cbPower.TabIndex = 57
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(24, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.Text = "Torque:"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(24, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 20)
        Me.Label1.Text = "Power:"
        '
        'txtTorq
        '
        Me.txtTorq.ForeColor = System.Drawing.Color.Black
        Me.txtTorq.Location = New System.Drawing.Point(87, 30)
        Me.txtTorq.Name = "txtTorq"
        Me.txtTorq.Size = New System.Drawing.Size(48, 21)
        Me.txtTorq.TabIndex = 53
        '
        'txtPower
        '
        Me.txtPower.ForeColor = System.Drawing.Color.Black
        Me.txtPower.Location = New System.Drawing.Point(87, 4)
        Me.txtPower.Name = "txtPower"
        Me.txtPower.Size = New System.Drawing.Size(48, 21)
        Me.txtPower.TabIndex = 51
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(236, 59)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.Controls.Add(Me.txtPower)
        Me.Panel2.Controls.Add(Me.txtTorq)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cbPower)
        Me.Panel2.Controls.Add(Me.cbTorque)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(1, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(236, 63)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.Controls.Add(Me.lblONM)
        Me.Panel3.Controls.Add(Me.lblOKG)
        Me.Panel3.Controls.Add(Me.lblOFT)
        Me.Panel3.Controls.Add(Me.lblOIP)
        Me.Panel3.Controls.Add(Me.lblPKW)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.lblPHP)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.lblPBHP)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.lblPPS)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(0, 137)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(237, 102)
        '
        'percal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalc)
        Me.Menu = Me.mainMenu1
        Me.Name = "percal"
        Me.Text = "percal"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblPPS As System.Windows.Forms.Label
    Friend WithEvents lblPBHP As System.Windows.Forms.Label
    Friend WithEvents lblPHP As System.Windows.Forms.Label
    Friend WithEvents lblPKW As System.Windows.Forms.Label
    Friend WithEvents lblOIP As System.Windows.Forms.Label
    Friend WithEvents lblOFT As System.Windows.Forms.Label
    Friend WithEvents lblOKG As System.Windows.Forms.Label
    Friend WithEvents lblONM As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbTorque As System.Windows.Forms.ComboBox
    Friend WithEvents cbPower As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTorq As System.Windows.Forms.TextBox
    Friend WithEvents txtPower As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
