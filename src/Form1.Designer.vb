<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnList = New System.Windows.Forms.Button
        Me.btnPickUp = New System.Windows.Forms.Button
        Me.btnPickUpS = New System.Windows.Forms.Button
        Me.btnAddG = New System.Windows.Forms.Button
        Me.btnListG = New System.Windows.Forms.Button
        Me.btnPickUpG = New System.Windows.Forms.Button
        Me.lstKazu = New System.Windows.Forms.ListBox
        Me.lblKazu = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.lblTime = New System.Windows.Forms.Label
        Me.btnGenericA = New System.Windows.Forms.Button
        Me.btnNonGeneA = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(12, 41)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(75, 23)
        Me.btnList.TabIndex = 1
        Me.btnList.Text = "List"
        Me.btnList.UseVisualStyleBackColor = True
        '
        'btnPickUp
        '
        Me.btnPickUp.Location = New System.Drawing.Point(12, 70)
        Me.btnPickUp.Name = "btnPickUp"
        Me.btnPickUp.Size = New System.Drawing.Size(75, 23)
        Me.btnPickUp.TabIndex = 2
        Me.btnPickUp.Text = "PickUp"
        Me.btnPickUp.UseVisualStyleBackColor = True
        '
        'btnPickUpS
        '
        Me.btnPickUpS.Location = New System.Drawing.Point(12, 99)
        Me.btnPickUpS.Name = "btnPickUpS"
        Me.btnPickUpS.Size = New System.Drawing.Size(75, 23)
        Me.btnPickUpS.TabIndex = 3
        Me.btnPickUpS.Text = "PickUpS"
        Me.btnPickUpS.UseVisualStyleBackColor = True
        '
        'btnAddG
        '
        Me.btnAddG.Location = New System.Drawing.Point(93, 12)
        Me.btnAddG.Name = "btnAddG"
        Me.btnAddG.Size = New System.Drawing.Size(75, 23)
        Me.btnAddG.TabIndex = 4
        Me.btnAddG.Text = "AddG"
        Me.btnAddG.UseVisualStyleBackColor = True
        '
        'btnListG
        '
        Me.btnListG.Location = New System.Drawing.Point(93, 41)
        Me.btnListG.Name = "btnListG"
        Me.btnListG.Size = New System.Drawing.Size(75, 23)
        Me.btnListG.TabIndex = 5
        Me.btnListG.Text = "ListG"
        Me.btnListG.UseVisualStyleBackColor = True
        '
        'btnPickUpG
        '
        Me.btnPickUpG.Location = New System.Drawing.Point(93, 70)
        Me.btnPickUpG.Name = "btnPickUpG"
        Me.btnPickUpG.Size = New System.Drawing.Size(75, 23)
        Me.btnPickUpG.TabIndex = 6
        Me.btnPickUpG.Text = "PickUpG"
        Me.btnPickUpG.UseVisualStyleBackColor = True
        '
        'lstKazu
        '
        Me.lstKazu.FormattingEnabled = True
        Me.lstKazu.ItemHeight = 12
        Me.lstKazu.Location = New System.Drawing.Point(12, 128)
        Me.lstKazu.Name = "lstKazu"
        Me.lstKazu.Size = New System.Drawing.Size(50, 52)
        Me.lstKazu.TabIndex = 8
        '
        'lblKazu
        '
        Me.lblKazu.AutoSize = True
        Me.lblKazu.BackColor = System.Drawing.Color.White
        Me.lblKazu.Location = New System.Drawing.Point(12, 192)
        Me.lblKazu.Name = "lblKazu"
        Me.lblKazu.Size = New System.Drawing.Size(38, 12)
        Me.lblKazu.TabIndex = 9
        Me.lblKazu.Text = "Label1"
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(93, 187)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 12
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(91, 164)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(77, 12)
        Me.lblTime.TabIndex = 19
        Me.lblTime.Text = "Label2"
        '
        'btnGenericA
        '
        Me.btnGenericA.Location = New System.Drawing.Point(93, 106)
        Me.btnGenericA.Name = "btnGenericA"
        Me.btnGenericA.Size = New System.Drawing.Size(75, 23)
        Me.btnGenericA.TabIndex = 18
        Me.btnGenericA.Text = "GenericA"
        Me.btnGenericA.UseVisualStyleBackColor = True
        '
        'btnNonGeneA
        '
        Me.btnNonGeneA.Location = New System.Drawing.Point(93, 134)
        Me.btnNonGeneA.Name = "btnNonGeneA"
        Me.btnNonGeneA.Size = New System.Drawing.Size(75, 23)
        Me.btnNonGeneA.TabIndex = 17
        Me.btnNonGeneA.Text = "NonGeneA"
        Me.btnNonGeneA.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(187, 221)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btnGenericA)
        Me.Controls.Add(Me.btnNonGeneA)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.lblKazu)
        Me.Controls.Add(Me.lstKazu)
        Me.Controls.Add(Me.btnPickUpG)
        Me.Controls.Add(Me.btnListG)
        Me.Controls.Add(Me.btnAddG)
        Me.Controls.Add(Me.btnPickUpS)
        Me.Controls.Add(Me.btnPickUp)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.btnAdd)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnPickUp As System.Windows.Forms.Button
    Friend WithEvents btnPickUpS As System.Windows.Forms.Button
    Friend WithEvents btnAddG As System.Windows.Forms.Button
    Friend WithEvents btnListG As System.Windows.Forms.Button
    Friend WithEvents btnPickUpG As System.Windows.Forms.Button
    Friend WithEvents lstKazu As System.Windows.Forms.ListBox
    Friend WithEvents lblKazu As System.Windows.Forms.Label
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents btnGenericA As System.Windows.Forms.Button
    Friend WithEvents btnNonGeneA As System.Windows.Forms.Button

End Class
