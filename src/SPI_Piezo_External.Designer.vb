<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SPI_Piezo_External
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SPI_Piezo_External))
        Me.PictureBox_Board = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox_Board, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox_Board
        '
        Me.PictureBox_Board.Image = CType(resources.GetObject("PictureBox_Board.Image"), System.Drawing.Image)
        Me.PictureBox_Board.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Board.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox_Board.Name = "PictureBox_Board"
        Me.PictureBox_Board.Size = New System.Drawing.Size(522, 347)
        Me.PictureBox_Board.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Board.TabIndex = 2
        Me.PictureBox_Board.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 135)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.Size = New System.Drawing.Size(224, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "3.3v for PC communication"
        '
        'SPI_Piezo_External
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 342)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox_Board)
        Me.Name = "SPI_Piezo_External"
        Me.Text = "SPI Piezo External Power Supply"
        CType(Me.PictureBox_Board, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox_Board As PictureBox
    Friend WithEvents Label1 As Label
End Class
