<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Button1 = New Button()
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        PictureBox4 = New PictureBox()
        Label1 = New Label()
        RadioButton1 = New RadioButton()
        RadioButton2 = New RadioButton()
        TableLayoutPanel1 = New TableLayoutPanel()
        RadioButton3 = New RadioButton()
        PictureBox3 = New PictureBox()
        PictureBox5 = New PictureBox()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel1.SuspendLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Font = New Font("Palatino Linotype", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button1.Image = My.Resources.Resources.Fond
        Button1.Location = New Point(576, 802)
        Button1.Name = "Button1"
        Button1.Size = New Size(212, 53)
        Button1.TabIndex = 0
        Button1.Text = "Démarrer la partie"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.BackgroundImage = My.Resources.Resources.Verso
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox1.Location = New Point(35, 358)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(212, 307)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 1
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackgroundImage = My.Resources.Resources.Verso
        PictureBox2.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox2.Location = New Point(576, 358)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(212, 307)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.BackgroundImage = My.Resources.Resources.Verso
        PictureBox4.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox4.Image = My.Resources.Resources.Verso
        PictureBox4.Location = New Point(576, 7)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(187, 252)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 4
        PictureBox4.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        TableLayoutPanel1.SetColumnSpan(Label1, 2)
        Label1.Font = New Font("Palatino Linotype", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ImageAlign = ContentAlignment.TopLeft
        Label1.Location = New Point(576, 262)
        Label1.Name = "Label1"
        Label1.Size = New Size(0, 18)
        Label1.TabIndex = 6
        ' 
        ' RadioButton1
        ' 
        RadioButton1.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        RadioButton1.BackgroundImage = My.Resources.Resources.Fond
        RadioButton1.BackgroundImageLayout = ImageLayout.Stretch
        RadioButton1.CheckAlign = ContentAlignment.TopLeft
        RadioButton1.Font = New Font("Palatino Linotype", 9F)
        RadioButton1.Location = New Point(35, 675)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New Size(497, 117)
        RadioButton1.TabIndex = 7
        RadioButton1.TabStop = True
        RadioButton1.UseVisualStyleBackColor = False
        ' 
        ' RadioButton2
        ' 
        RadioButton2.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        RadioButton2.BackgroundImage = My.Resources.Resources.Fond
        RadioButton2.BackgroundImageLayout = ImageLayout.Stretch
        RadioButton2.CheckAlign = ContentAlignment.TopLeft
        RadioButton2.Font = New Font("Palatino Linotype", 9F)
        RadioButton2.Location = New Point(576, 675)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New Size(500, 117)
        RadioButton2.TabIndex = 8
        RadioButton2.TabStop = True
        RadioButton2.UseVisualStyleBackColor = False
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.BackColor = Color.Transparent
        TableLayoutPanel1.ColumnCount = 4
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 2.0011241F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.74754F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.93468F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 30.316645F))
        TableLayoutPanel1.Controls.Add(PictureBox2, 2, 3)
        TableLayoutPanel1.Controls.Add(Label1, 2, 2)
        TableLayoutPanel1.Controls.Add(RadioButton1, 1, 5)
        TableLayoutPanel1.Controls.Add(RadioButton2, 2, 5)
        TableLayoutPanel1.Controls.Add(Button1, 2, 7)
        TableLayoutPanel1.Controls.Add(RadioButton3, 3, 5)
        TableLayoutPanel1.Controls.Add(PictureBox4, 2, 1)
        TableLayoutPanel1.Controls.Add(PictureBox1, 1, 3)
        TableLayoutPanel1.Controls.Add(PictureBox3, 3, 3)
        TableLayoutPanel1.Controls.Add(PictureBox5, 3, 7)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(0, 0)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 8
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 0.4999646F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 32.29198F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 11.71987F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 39.14935F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 0.4999646F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15.338914F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 0.4999646F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle())
        TableLayoutPanel1.Size = New Size(1604, 861)
        TableLayoutPanel1.TabIndex = 10
        ' 
        ' RadioButton3
        ' 
        RadioButton3.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        RadioButton3.BackgroundImage = My.Resources.Resources.Fond
        RadioButton3.BackgroundImageLayout = ImageLayout.Stretch
        RadioButton3.CheckAlign = ContentAlignment.TopLeft
        RadioButton3.Font = New Font("Palatino Linotype", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RadioButton3.Location = New Point(1120, 675)
        RadioButton3.Name = "RadioButton3"
        RadioButton3.Size = New Size(481, 117)
        RadioButton3.TabIndex = 9
        RadioButton3.TabStop = True
        RadioButton3.UseVisualStyleBackColor = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.BackgroundImage = My.Resources.Resources.Verso
        PictureBox3.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox3.Location = New Point(1120, 358)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(212, 307)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 3
        PictureBox3.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        PictureBox5.BackgroundImage = My.Resources.Resources.Initiales
        PictureBox5.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox5.Location = New Point(1520, 824)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(81, 34)
        PictureBox5.TabIndex = 5
        PictureBox5.TabStop = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImage = My.Resources.Resources.Fond
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(1604, 861)
        Controls.Add(TableLayoutPanel1)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Histoire de Tarot"
        WindowState = FormWindowState.Maximized
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
End Class
