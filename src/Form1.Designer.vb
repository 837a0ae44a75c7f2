Partial Public Class Form1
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

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblDisclaimer As System.Windows.Forms.Label
    Friend WithEvents lnkLlistat As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKn As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLangEs As System.Windows.Forms.Label
    Friend WithEvents lblLangCat As System.Windows.Forms.Label
    Friend WithEvents lblLangEn As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.lnkKn = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblDisclaimer = New System.Windows.Forms.Label
        Me.lnkLlistat = New System.Windows.Forms.LinkLabel
        Me.lblLangEs = New System.Windows.Forms.Label
        Me.lblLangCat = New System.Windows.Forms.Label
        Me.lblLangEn = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lnkKn
        '
        Me.lnkKn.ActiveLinkColor = System.Drawing.Color.Black
        Me.lnkKn.BackColor = System.Drawing.Color.Transparent
        Me.lnkKn.DisabledLinkColor = System.Drawing.Color.Black
        Me.lnkKn.ForeColor = System.Drawing.Color.Black
        Me.lnkKn.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkKn.LinkColor = System.Drawing.Color.Black
        Me.lnkKn.Location = New System.Drawing.Point(320, 184)
        Me.lnkKn.Name = "lnkKn"
        Me.lnkKn.Size = New System.Drawing.Size(176, 16)
        Me.lnkKn.TabIndex = 0
        Me.lnkKn.TabStop = True
        Me.lnkKn.Text = "www.korevnetwork.com"
        Me.lnkKn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkKn.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(120, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Microsoft .NET Framework (c) Version:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.ForeColor = System.Drawing.Color.Maroon
        Me.lblVersion.Location = New System.Drawing.Point(120, 120)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(286, 16)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.BackColor = System.Drawing.Color.Transparent
        Me.lblDisclaimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisclaimer.Location = New System.Drawing.Point(8, 172)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.Size = New System.Drawing.Size(272, 32)
        Me.lblDisclaimer.TabIndex = 3
        Me.lblDisclaimer.Text = "This program is freeware. It's offered 'as is' without any warranties."
        '
        'lnkLlistat
        '
        Me.lnkLlistat.ActiveLinkColor = System.Drawing.Color.Maroon
        Me.lnkLlistat.BackColor = System.Drawing.Color.Transparent
        Me.lnkLlistat.DisabledLinkColor = System.Drawing.Color.Maroon
        Me.lnkLlistat.ForeColor = System.Drawing.Color.Maroon
        Me.lnkLlistat.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkLlistat.LinkColor = System.Drawing.Color.Maroon
        Me.lnkLlistat.Location = New System.Drawing.Point(248, 24)
        Me.lnkLlistat.Name = "lnkLlistat"
        Me.lnkLlistat.Size = New System.Drawing.Size(248, 40)
        Me.lnkLlistat.TabIndex = 4
        Me.lnkLlistat.TabStop = True
        Me.lnkLlistat.Text = "Click here to obtain a download list to update your Framework version."
        Me.lnkLlistat.VisitedLinkColor = System.Drawing.Color.Maroon
        '
        'lblLangEs
        '
        Me.lblLangEs.BackColor = System.Drawing.Color.Transparent
        Me.lblLangEs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLangEs.Image = CType(resources.GetObject("lblLangEs.Image"), System.Drawing.Image)
        Me.lblLangEs.Location = New System.Drawing.Point(4, 84)
        Me.lblLangEs.Name = "lblLangEs"
        Me.lblLangEs.Size = New System.Drawing.Size(22, 16)
        Me.lblLangEs.TabIndex = 5
        Me.lblLangEs.Tag = "1"
        '
        'lblLangCat
        '
        Me.lblLangCat.BackColor = System.Drawing.Color.Transparent
        Me.lblLangCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLangCat.Image = CType(resources.GetObject("lblLangCat.Image"), System.Drawing.Image)
        Me.lblLangCat.Location = New System.Drawing.Point(4, 102)
        Me.lblLangCat.Name = "lblLangCat"
        Me.lblLangCat.Size = New System.Drawing.Size(22, 16)
        Me.lblLangCat.TabIndex = 6
        Me.lblLangCat.Tag = "2"
        '
        'lblLangEn
        '
        Me.lblLangEn.BackColor = System.Drawing.Color.Transparent
        Me.lblLangEn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLangEn.Image = CType(resources.GetObject("lblLangEn.Image"), System.Drawing.Image)
        Me.lblLangEn.Location = New System.Drawing.Point(4, 120)
        Me.lblLangEn.Name = "lblLangEn"
        Me.lblLangEn.Size = New System.Drawing.Size(22, 16)
        Me.lblLangEn.TabIndex = 7
        Me.lblLangEn.Tag = "0"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 14)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(514, 216)
        Me.Controls.Add(Me.lblLangEn)
        Me.Controls.Add(Me.lblLangCat)
        Me.Controls.Add(Me.lblLangEs)
        Me.Controls.Add(Me.lnkLlistat)
        Me.Controls.Add(Me.lblDisclaimer)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkKn)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "cyviDor"
        Me.ResumeLayout(False)

    End Sub

End Class
