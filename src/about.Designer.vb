<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class about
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
    Private mainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.frmOK_but = New System.Windows.Forms.MenuItem
        Me.frmAdi = New System.Windows.Forms.Label
        Me.frmVer = New System.Windows.Forms.Label
        Me.frmComp = New System.Windows.Forms.Label
        Me.frmWeb = New System.Windows.Forms.Label
        Me.frmEmail = New System.Windows.Forms.Label
        Me.frmPhone = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.frmOK_but)
        '
        'frmOK_but
        '
        Me.frmOK_but.Text = "TAMAM"
        '
        'frmAdi
        '
        Me.frmAdi.Location = New System.Drawing.Point(73, 86)
        Me.frmAdi.Name = "frmAdi"
        Me.frmAdi.Size = New System.Drawing.Size(164, 20)
        Me.frmAdi.Text = "Ürün Adı:"
        '
        'frmVer
        '
        Me.frmVer.Location = New System.Drawing.Point(73, 106)
        Me.frmVer.Name = "frmVer"
        Me.frmVer.Size = New System.Drawing.Size(164, 20)
        Me.frmVer.Text = "Versiyon:"
        '
        'frmComp
        '
        Me.frmComp.Location = New System.Drawing.Point(73, 126)
        Me.frmComp.Name = "frmComp"
        Me.frmComp.Size = New System.Drawing.Size(164, 20)
        Me.frmComp.Text = "Firma:"
        '
        'frmWeb
        '
        Me.frmWeb.Location = New System.Drawing.Point(73, 146)
        Me.frmWeb.Name = "frmWeb"
        Me.frmWeb.Size = New System.Drawing.Size(164, 20)
        Me.frmWeb.Text = "Web:"
        '
        'frmEmail
        '
        Me.frmEmail.Location = New System.Drawing.Point(73, 166)
        Me.frmEmail.Name = "frmEmail"
        Me.frmEmail.Size = New System.Drawing.Size(164, 20)
        Me.frmEmail.Text = "Email:"
        '
        'frmPhone
        '
        Me.frmPhone.Location = New System.Drawing.Point(73, 186)
        Me.frmPhone.Name = "frmPhone"
        Me.frmPhone.Size = New System.Drawing.Size(164, 20)
        Me.frmPhone.Text = "Telefon:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(73, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.Text = "Ürün Adı:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.Text = "Telefon:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.Text = "Email:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.Text = "Web:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.Text = "Firma:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(3, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.Text = "Versiyon:"
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.frmPhone)
        Me.Controls.Add(Me.frmEmail)
        Me.Controls.Add(Me.frmWeb)
        Me.Controls.Add(Me.frmComp)
        Me.Controls.Add(Me.frmVer)
        Me.Controls.Add(Me.frmAdi)
        Me.Menu = Me.mainMenu1
        Me.Name = "about"
        Me.Text = "Hakkında"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents frmOK_but As System.Windows.Forms.MenuItem
    Friend WithEvents frmAdi As System.Windows.Forms.Label
    Friend WithEvents frmVer As System.Windows.Forms.Label
    Friend WithEvents frmComp As System.Windows.Forms.Label
    Friend WithEvents frmWeb As System.Windows.Forms.Label
    Friend WithEvents frmEmail As System.Windows.Forms.Label
    Friend WithEvents frmPhone As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
