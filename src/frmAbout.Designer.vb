Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picAchinForBacon As System.Windows.Forms.PictureBox
    Friend WithEvents picBrisanixInc As System.Windows.Forms.PictureBox
    Friend WithEvents picLORVIVIOLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblDescription2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAbout))
        Me.picAchinForBacon = New System.Windows.Forms.PictureBox()
        Me.picBrisanixInc = New System.Windows.Forms.PictureBox()
        Me.picLORVIVIOLogo = New System.Windows.Forms.PictureBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblDescription2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'picAchinForBacon
        '
        Me.picAchinForBacon.Image = CType(resources.GetObject("picAchinForBacon.Image"), System.Drawing.Image)
        Me.picAchinForBacon.Location = New System.Drawing.Point(8, 8)
        Me.picAchinForBacon.Name = "picAchinForBacon"
        Me.picAchinForBacon.Size = New System.Drawing.Size(259, 58)
        Me.picAchinForBacon.TabIndex = 0
        Me.picAchinForBacon.TabStop = False
        '
        'picBrisanixInc
        '
        Me.picBrisanixInc.Image = CType(resources.GetObject("picBrisanixInc.Image"), System.Drawing.Image)
        Me.picBrisanixInc.Location = New System.Drawing.Point(45, 272)
        Me.picBrisanixInc.Name = "picBrisanixInc"
        Me.picBrisanixInc.Size = New System.Drawing.Size(119, 80)
        Me.picBrisanixInc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrisanixInc.TabIndex = 1
        Me.picBrisanixInc.TabStop = False
        '
        'picLORVIVIOLogo
        '
        Me.picLORVIVIOLogo.Image = CType(resources.GetObject("picLORVIVIOLogo.Image"), System.Drawing.Image)
        Me.picLORVIVIOLogo.Location = New System.Drawing.Point(189, 272)
        Me.picLORVIVIOLogo.Name = "picLORVIVIOLogo"
        Me.picLORVIVIOLogo.Size = New System.Drawing.Size(119, 80)
        Me.picLORVIVIOLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLORVIVIOLogo.TabIndex = 2
        Me.picLORVIVIOLogo.TabStop = False
        '
        'lblDescription
        '
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.Location = New System.Drawing.Point(28, 72)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(304, 80)
        Me.lblDescription.TabIndex = 3
        Me.lblDescription.Text = "Brisanix Inc. and LORVIVIO have teamed up to bring you the most spectacular videogame ev" & _
        "er to reach your computer.  Just kidding!  Still, as a private business, we prid" & _
        "e ourselves in our work and hope you will enjoy all we have to offer."
        '
        'lblDescription2
        '
        Me.lblDescription2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription2.Location = New System.Drawing.Point(28, 168)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(304, 96)
        Me.lblDescription2.TabIndex = 4
        Me.lblDescription2.Text = "Achin' for Bacon is a game dedicated to the people who love meat.  We don't care " & _
        "what the extremist vegetarians have to say out there; we just want to be left al" & _
        "one!  Here's a chance to let out some of your feelings and show people how much " & _
        "you like bacon!"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(55, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 4)
        Me.Label1.TabIndex = 5
        '
        'frmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 357)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDescription2)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.picLORVIVIOLogo)
        Me.Controls.Add(Me.picBrisanixInc)
        Me.Controls.Add(Me.picAchinForBacon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAbout"
        Me.Text = "About Achin' For Bacon"
        Me.ResumeLayout(False)

    End Sub

End Class
