<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.bt_cap = New System.Windows.Forms.Button()
        Me.bt_transf = New System.Windows.Forms.Button()
        Me.bt_cred = New System.Windows.Forms.Button()
        Me.bt_end = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt_cap
        '
        Me.bt_cap.Location = New System.Drawing.Point(160, 52)
        Me.bt_cap.Name = "bt_cap"
        Me.bt_cap.Size = New System.Drawing.Size(119, 50)
        Me.bt_cap.TabIndex = 0
        Me.bt_cap.Text = "Banco de Capacitor"
        Me.bt_cap.UseVisualStyleBackColor = True
        '
        'bt_transf
        '
        Me.bt_transf.Location = New System.Drawing.Point(160, 108)
        Me.bt_transf.Name = "bt_transf"
        Me.bt_transf.Size = New System.Drawing.Size(119, 50)
        Me.bt_transf.TabIndex = 1
        Me.bt_transf.Text = "Transformador"
        Me.bt_transf.UseVisualStyleBackColor = True
        '
        'bt_cred
        '
        Me.bt_cred.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_cred.Location = New System.Drawing.Point(44, 226)
        Me.bt_cred.Name = "bt_cred"
        Me.bt_cred.Size = New System.Drawing.Size(119, 23)
        Me.bt_cred.TabIndex = 2
        Me.bt_cred.Text = "Créditos"
        Me.bt_cred.UseVisualStyleBackColor = True
        '
        'bt_end
        '
        Me.bt_end.Location = New System.Drawing.Point(269, 226)
        Me.bt_end.Name = "bt_end"
        Me.bt_end.Size = New System.Drawing.Size(119, 23)
        Me.bt_end.TabIndex = 3
        Me.bt_end.Text = "Sair"
        Me.bt_end.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(129, 116)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(285, 52)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 50)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Corrente do Capacitor"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(285, 108)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 50)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Relação de Transformação"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(448, 261)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bt_end)
        Me.Controls.Add(Me.bt_cred)
        Me.Controls.Add(Me.bt_transf)
        Me.Controls.Add(Me.bt_cap)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EletricCalc"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_cap As System.Windows.Forms.Button
    Friend WithEvents bt_transf As System.Windows.Forms.Button
    Friend WithEvents bt_cred As System.Windows.Forms.Button
    Friend WithEvents bt_end As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
