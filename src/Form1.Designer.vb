<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Me.btnスタートアップフォルダを開く = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'btnスタートアップフォルダを開く
    '
    Me.btnスタートアップフォルダを開く.Location = New System.Drawing.Point(24, 21)
    Me.btnスタートアップフォルダを開く.Name = "btnスタートアップフォルダを開く"
    Me.btnスタートアップフォルダを開く.Size = New System.Drawing.Size(164, 23)
    Me.btnスタートアップフォルダを開く.TabIndex = 0
    Me.btnスタートアップフォルダを開く.Text = "スタートアップフォルダを開く"
    Me.btnスタートアップフォルダを開く.UseVisualStyleBackColor = True
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(208, 61)
    Me.Controls.Add(Me.btnスタートアップフォルダを開く)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form1"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents btnスタートアップフォルダを開く As Button
End Class
