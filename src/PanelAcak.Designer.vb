<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelAcak
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCheck = New System.Windows.Forms.Label()
        Me.btnCek = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AcakKata1 = New JavaneseFun.AcakKata()
        Me.AcakKata2 = New JavaneseFun.AcakKata()
        Me.AcakKata3 = New JavaneseFun.AcakKata()
        Me.AcakKata4 = New JavaneseFun.AcakKata()
        Me.SuspendLayout()
        '
        'lblCheck
        '
        Me.lblCheck.AutoSize = True
        Me.lblCheck.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheck.ForeColor = System.Drawing.Color.Green
        Me.lblCheck.Location = New System.Drawing.Point(412, 205)
        Me.lblCheck.Name = "lblCheck"
        Me.lblCheck.Size = New System.Drawing.Size(65, 23)
        Me.lblCheck.TabIndex = 72
        Me.lblCheck.Text = "Label1"
        '
        'btnCek
        '
        Me.btnCek.BackgroundImage = My.Resources.Resources.woodbutton1_copy
        Me.btnCek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCek.FlatAppearance.BorderSize = 0
        Me.btnCek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCek.Font = New System.Drawing.Font("Berlin Sans FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCek.Location = New System.Drawing.Point(264, 142)
        Me.btnCek.Name = "btnCek"
        Me.btnCek.Size = New System.Drawing.Size(105, 39)
        Me.btnCek.TabIndex = 71
        Me.btnCek.Text = "Check"
        Me.btnCek.UseVisualStyleBackColor = True
        Me.btnCek.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(532, 89)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(115, 23)
        Me.ComboBox4.TabIndex = 70
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(360, 89)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(115, 23)
        Me.ComboBox3.TabIndex = 69
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(184, 89)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(115, 23)
        Me.ComboBox2.TabIndex = 68
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 89)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(115, 23)
        Me.ComboBox1.TabIndex = 67
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(152, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(254, 23)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "( Jawaban ingkang bener  ):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 23)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Correct Answer is :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 244)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 23)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "It's Mean ( Artine ):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(180, 244)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 23)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "."
        '
        'AcakKata1
        '
        Me.AcakKata1.Location = New System.Drawing.Point(6, 18)
        Me.AcakKata1.Name = "AcakKata1"
        Me.AcakKata1.Size = New System.Drawing.Size(129, 54)
        Me.AcakKata1.TabIndex = 77
        '
        'AcakKata2
        '
        Me.AcakKata2.Location = New System.Drawing.Point(184, 18)
        Me.AcakKata2.Name = "AcakKata2"
        Me.AcakKata2.Size = New System.Drawing.Size(129, 54)
        Me.AcakKata2.TabIndex = 78
        '
        'AcakKata3
        '
        Me.AcakKata3.Location = New System.Drawing.Point(360, 18)
        Me.AcakKata3.Name = "AcakKata3"
        Me.AcakKata3.Size = New System.Drawing.Size(129, 54)
        Me.AcakKata3.TabIndex = 79
        '
        'AcakKata4
        '
        Me.AcakKata4.Location = New System.Drawing.Point(531, 18)
        Me.AcakKata4.Name = "AcakKata4"
        Me.AcakKata4.Size = New System.Drawing.Size(129, 54)
        Me.AcakKata4.TabIndex = 80
        '
        'PanelAcak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.AcakKata4)
        Me.Controls.Add(Me.AcakKata3)
        Me.Controls.Add(Me.AcakKata2)
        Me.Controls.Add(Me.AcakKata1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCheck)
        Me.Controls.Add(Me.btnCek)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "PanelAcak"
        Me.Size = New System.Drawing.Size(663, 319)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCheck As System.Windows.Forms.Label
    Friend WithEvents btnCek As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AcakKata1 As JavaneseFun.AcakKata
    Friend WithEvents AcakKata2 As JavaneseFun.AcakKata
    Friend WithEvents AcakKata3 As JavaneseFun.AcakKata
    Friend WithEvents AcakKata4 As JavaneseFun.AcakKata

End Class
