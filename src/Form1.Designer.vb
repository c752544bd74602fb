Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form1 はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents seirekiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents swTextBox As System.Windows.Forms.TextBox
    Friend WithEvents warekiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents wsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gengoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents wsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents swTabPage As System.Windows.Forms.TabPage
    Friend WithEvents gengoTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents wsNenMae As System.Windows.Forms.TextBox
    Friend WithEvents swNenMae As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents noteButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.gengoTabControl = New System.Windows.Forms.TabControl
        Me.wsTabPage = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.wsNenMae = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.wsTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.warekiTextBox = New System.Windows.Forms.TextBox
        Me.gengoComboBox = New System.Windows.Forms.ComboBox
        Me.swTabPage = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.swNenMae = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.swTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.seirekiTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.noteButton = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.gengoTabControl.SuspendLayout()
        Me.wsTabPage.SuspendLayout()
        Me.swTabPage.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gengoTabControl
        '
        Me.gengoTabControl.Controls.Add(Me.wsTabPage)
        Me.gengoTabControl.Controls.Add(Me.swTabPage)
        Me.gengoTabControl.Controls.Add(Me.TabPage1)
        Me.gengoTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gengoTabControl.Location = New System.Drawing.Point(0, 0)
        Me.gengoTabControl.Name = "gengoTabControl"
        Me.gengoTabControl.SelectedIndex = 0
        Me.gengoTabControl.Size = New System.Drawing.Size(208, 101)
        Me.gengoTabControl.TabIndex = 0
        '
        'wsTabPage
        '
        Me.wsTabPage.Controls.Add(Me.Label7)
        Me.wsTabPage.Controls.Add(Me.wsNenMae)
        Me.wsTabPage.Controls.Add(Me.Label5)
        Me.wsTabPage.Controls.Add(Me.Label4)
        Me.wsTabPage.Controls.Add(Me.wsTextBox)
        Me.wsTabPage.Controls.Add(Me.Label3)
        Me.wsTabPage.Controls.Add(Me.warekiTextBox)
        Me.wsTabPage.Controls.Add(Me.gengoComboBox)
        Me.wsTabPage.Location = New System.Drawing.Point(4, 21)
        Me.wsTabPage.Name = "wsTabPage"
        Me.wsTabPage.Size = New System.Drawing.Size(200, 76)
        Me.wsTabPage.TabIndex = 1
        Me.wsTabPage.Text = "和暦→西暦"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(168, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "年前"
        '
        'wsNenMae
        '
        Me.wsNenMae.Location = New System.Drawing.Point(104, 48)
        Me.wsNenMae.Name = "wsNenMae"
        Me.wsNenMae.ReadOnly = True
        Me.wsNenMae.Size = New System.Drawing.Size(56, 19)
        Me.wsNenMae.TabIndex = 7
        Me.wsNenMae.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(80, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "年"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(0, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "西暦"
        '
        'wsTextBox
        '
        Me.wsTextBox.Location = New System.Drawing.Point(32, 48)
        Me.wsTextBox.Name = "wsTextBox"
        Me.wsTextBox.ReadOnly = True
        Me.wsTextBox.Size = New System.Drawing.Size(48, 19)
        Me.wsTextBox.TabIndex = 4
        Me.wsTextBox.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(160, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "年"
        '
        'warekiTextBox
        '
        Me.warekiTextBox.Location = New System.Drawing.Point(112, 16)
        Me.warekiTextBox.Name = "warekiTextBox"
        Me.warekiTextBox.Size = New System.Drawing.Size(40, 19)
        Me.warekiTextBox.TabIndex = 1
        Me.warekiTextBox.Text = ""
        '
        'gengoComboBox
        '
        Me.gengoComboBox.Items.AddRange(New Object() {"応永", "正長", "永享", "嘉吉", "文安", "宝徳", "享徳", "康正", "長禄", "寛正", "応仁", "文明", "長享", "延徳", "明応", "文亀", "永正", "大永", "天文", "弘治", "永禄", "元亀", "天正", "文禄", "慶長", "元和", "寛永", "正保", "慶安", "承応", "明暦", "万治", "寛文", "延宝", "天和", "貞亨", "元禄", "宝永", "正徳", "享保", "元文", "寛保", "延享", "寛延", "宝暦", "明和", "安永", "天明", "寛政", "享和", "文化", "文政", "天保", "弘化", "嘉永", "安政", "万延", "文久", "元治", "慶応", "明治", "大正", "昭和", "平成"})
        Me.gengoComboBox.Location = New System.Drawing.Point(16, 16)
        Me.gengoComboBox.Name = "gengoComboBox"
        Me.gengoComboBox.Size = New System.Drawing.Size(80, 20)
        Me.gengoComboBox.TabIndex = 0
        Me.gengoComboBox.Text = "元号選択"
        '
        'swTabPage
        '
        Me.swTabPage.Controls.Add(Me.Label8)
        Me.swTabPage.Controls.Add(Me.swNenMae)
        Me.swTabPage.Controls.Add(Me.Label6)
        Me.swTabPage.Controls.Add(Me.swTextBox)
        Me.swTabPage.Controls.Add(Me.Label2)
        Me.swTabPage.Controls.Add(Me.seirekiTextBox)
        Me.swTabPage.Controls.Add(Me.Label1)
        Me.swTabPage.Location = New System.Drawing.Point(4, 21)
        Me.swTabPage.Name = "swTabPage"
        Me.swTabPage.Size = New System.Drawing.Size(200, 76)
        Me.swTabPage.TabIndex = 0
        Me.swTabPage.Text = "西暦→和暦"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(168, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "年前"
        '
        'swNenMae
        '
        Me.swNenMae.Location = New System.Drawing.Point(120, 16)
        Me.swNenMae.Name = "swNenMae"
        Me.swNenMae.ReadOnly = True
        Me.swNenMae.Size = New System.Drawing.Size(48, 19)
        Me.swNenMae.TabIndex = 6
        Me.swNenMae.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "和暦"
        '
        'swTextBox
        '
        Me.swTextBox.Location = New System.Drawing.Point(40, 48)
        Me.swTextBox.Name = "swTextBox"
        Me.swTextBox.ReadOnly = True
        Me.swTextBox.Size = New System.Drawing.Size(128, 19)
        Me.swTextBox.TabIndex = 4
        Me.swTextBox.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "年"
        '
        'seirekiTextBox
        '
        Me.seirekiTextBox.Location = New System.Drawing.Point(40, 16)
        Me.seirekiTextBox.Name = "seirekiTextBox"
        Me.seirekiTextBox.Size = New System.Drawing.Size(48, 19)
        Me.seirekiTextBox.TabIndex = 1
        Me.seirekiTextBox.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "西暦"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.noteButton)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(200, 76)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Note"
        '
        'noteButton
        '
        Me.noteButton.Location = New System.Drawing.Point(40, 48)
        Me.noteButton.Name = "noteButton"
        Me.noteButton.Size = New System.Drawing.Size(120, 24)
        Me.noteButton.TabIndex = 2
        Me.noteButton.Text = "Release Note"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(64, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Nengo3"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "和暦西暦・西暦和暦相互変換"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(208, 101)
        Me.Controls.Add(Me.gengoTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Nengo3和暦西暦相互変換"
        Me.gengoTabControl.ResumeLayout(False)
        Me.wsTabPage.ResumeLayout(False)
        Me.swTabPage.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
