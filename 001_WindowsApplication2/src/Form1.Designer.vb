Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form やコンポーネントのクリーンアップに使用されているリソースをクリーンアップします。
    Overloads Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then

            If Not (components Is Nothing) Then
                components.Dispose()
            End If

        End If

        MyBase.Dispose(disposing)

    End Sub

    '・デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button


    '・デザイナで使用されます。

    '注意： 以下のプロシージャはデザイナで必要です。
    'コード エディタを使用して変更できます。

    Private Sub InitializeComponent()

        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 126)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Make Child"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(184, 126)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Make Child Window"
        Me.ResumeLayout(False)

    End Sub

End Class
