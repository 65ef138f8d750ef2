Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナが生成したコード "

    'Form1 がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents nengoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents meijiRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents taishoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents showaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents heiseiRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents wyyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents zSeirekiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents syyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents zWarekiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents swTabPage As System.Windows.Forms.TabPage
    Friend WithEvents wsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents wsNenMae As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents swNenMae As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.tabControl = New System.Windows.Forms.TabControl
        Me.wsTabPage = New System.Windows.Forms.TabPage
        Me.zSeirekiTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.wyyTextBox = New System.Windows.Forms.TextBox
        Me.nengoGroupBox = New System.Windows.Forms.GroupBox
        Me.heiseiRadioButton = New System.Windows.Forms.RadioButton
        Me.showaRadioButton = New System.Windows.Forms.RadioButton
        Me.taishoRadioButton = New System.Windows.Forms.RadioButton
        Me.meijiRadioButton = New System.Windows.Forms.RadioButton
        Me.swTabPage = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.zWarekiTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.syyTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.wsNenMae = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.swNenMae = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tabControl.SuspendLayout()
        Me.wsTabPage.SuspendLayout()
        Me.nengoGroupBox.SuspendLayout()
        Me.swTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.wsTabPage)
        Me.tabControl.Controls.Add(Me.swTabPage)
        Me.tabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl.Location = New System.Drawing.Point(0, 0)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(248, 117)
        Me.tabControl.TabIndex = 0
        '
        'wsTabPage
        '
        Me.wsTabPage.Controls.Add(Me.Label2)
        Me.wsTabPage.Controls.Add(Me.zSeirekiTextBox)
        Me.wsTabPage.Controls.Add(Me.Label1)
        Me.wsTabPage.Controls.Add(Me.wyyTextBox)
        Me.wsTabPage.Controls.Add(Me.nengoGroupBox)
        Me.wsTabPage.Controls.Add(Me.wsNenMae)
        Me.wsTabPage.Location = New System.Drawing.Point(4, 21)
        Me.wsTabPage.Name = "wsTabPage"
        Me.wsTabPage.Size = New System.Drawing.Size(240, 92)
        Me.wsTabPage.TabIndex = 1
        Me.wsTabPage.Text = "和暦→西暦"
        '
        'zSeirekiTextBox
        '
        Me.zSeirekiTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zSeirekiTextBox.Location = New System.Drawing.Point(104, 40)
        Me.zSeirekiTextBox.Name = "zSeirekiTextBox"
        Me.zSeirekiTextBox.ReadOnly = True
        Me.zSeirekiTextBox.Size = New System.Drawing.Size(104, 20)
        Me.zSeirekiTextBox.TabIndex = 5
        Me.zSeirekiTextBox.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "年"
        '
        'wyyTextBox
        '
        Me.wyyTextBox.AcceptsReturn = True
        Me.wyyTextBox.AllowDrop = True
        Me.wyyTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.wyyTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.wyyTextBox.Location = New System.Drawing.Point(104, 16)
        Me.wyyTextBox.Name = "wyyTextBox"
        Me.wyyTextBox.Size = New System.Drawing.Size(64, 20)
        Me.wyyTextBox.TabIndex = 1
        Me.wyyTextBox.Text = ""
        '
        'nengoGroupBox
        '
        Me.nengoGroupBox.Controls.Add(Me.heiseiRadioButton)
        Me.nengoGroupBox.Controls.Add(Me.showaRadioButton)
        Me.nengoGroupBox.Controls.Add(Me.taishoRadioButton)
        Me.nengoGroupBox.Controls.Add(Me.meijiRadioButton)
        Me.nengoGroupBox.Location = New System.Drawing.Point(8, 8)
        Me.nengoGroupBox.Name = "nengoGroupBox"
        Me.nengoGroupBox.Size = New System.Drawing.Size(88, 80)
        Me.nengoGroupBox.TabIndex = 0
        Me.nengoGroupBox.TabStop = False
        Me.nengoGroupBox.Text = "元号"
        '
        'heiseiRadioButton
        '
        Me.heiseiRadioButton.Location = New System.Drawing.Point(48, 48)
        Me.heiseiRadioButton.Name = "heiseiRadioButton"
        Me.heiseiRadioButton.Size = New System.Drawing.Size(40, 16)
        Me.heiseiRadioButton.TabIndex = 3
        Me.heiseiRadioButton.Text = "平成"
        '
        'showaRadioButton
        '
        Me.showaRadioButton.Location = New System.Drawing.Point(48, 24)
        Me.showaRadioButton.Name = "showaRadioButton"
        Me.showaRadioButton.Size = New System.Drawing.Size(40, 16)
        Me.showaRadioButton.TabIndex = 2
        Me.showaRadioButton.Text = "昭和"
        '
        'taishoRadioButton
        '
        Me.taishoRadioButton.Location = New System.Drawing.Point(16, 48)
        Me.taishoRadioButton.Name = "taishoRadioButton"
        Me.taishoRadioButton.Size = New System.Drawing.Size(40, 16)
        Me.taishoRadioButton.TabIndex = 1
        Me.taishoRadioButton.Text = "大正"
        '
        'meijiRadioButton
        '
        Me.meijiRadioButton.Location = New System.Drawing.Point(16, 24)
        Me.meijiRadioButton.Name = "meijiRadioButton"
        Me.meijiRadioButton.Size = New System.Drawing.Size(40, 16)
        Me.meijiRadioButton.TabIndex = 0
        Me.meijiRadioButton.Text = "明治"
        '
        'swTabPage
        '
        Me.swTabPage.Controls.Add(Me.Label6)
        Me.swTabPage.Controls.Add(Me.Label3)
        Me.swTabPage.Controls.Add(Me.zWarekiTextBox)
        Me.swTabPage.Controls.Add(Me.Label5)
        Me.swTabPage.Controls.Add(Me.syyTextBox)
        Me.swTabPage.Controls.Add(Me.Label4)
        Me.swTabPage.Controls.Add(Me.swNenMae)
        Me.swTabPage.Location = New System.Drawing.Point(4, 21)
        Me.swTabPage.Name = "swTabPage"
        Me.swTabPage.Size = New System.Drawing.Size(240, 92)
        Me.swTabPage.TabIndex = 0
        Me.swTabPage.Text = "西暦→和暦"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 32)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "和暦"
        '
        'zWarekiTextBox
        '
        Me.zWarekiTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.zWarekiTextBox.Location = New System.Drawing.Point(40, 48)
        Me.zWarekiTextBox.Name = "zWarekiTextBox"
        Me.zWarekiTextBox.ReadOnly = True
        Me.zWarekiTextBox.Size = New System.Drawing.Size(144, 20)
        Me.zWarekiTextBox.TabIndex = 4
        Me.zWarekiTextBox.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(104, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "年"
        '
        'syyTextBox
        '
        Me.syyTextBox.AllowDrop = True
        Me.syyTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syyTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.syyTextBox.Location = New System.Drawing.Point(40, 16)
        Me.syyTextBox.Name = "syyTextBox"
        Me.syyTextBox.Size = New System.Drawing.Size(56, 20)
        Me.syyTextBox.TabIndex = 1
        Me.syyTextBox.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "西暦"
        '
        'wsNenMae
        '
        Me.wsNenMae.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.wsNenMae.Location = New System.Drawing.Point(104, 64)
        Me.wsNenMae.Name = "wsNenMae"
        Me.wsNenMae.ReadOnly = True
        Me.wsNenMae.Size = New System.Drawing.Size(104, 20)
        Me.wsNenMae.TabIndex = 5
        Me.wsNenMae.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(208, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "年前"
        '
        'swNenMae
        '
        Me.swNenMae.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.swNenMae.Location = New System.Drawing.Point(128, 16)
        Me.swNenMae.Name = "swNenMae"
        Me.swNenMae.ReadOnly = True
        Me.swNenMae.Size = New System.Drawing.Size(56, 20)
        Me.swNenMae.TabIndex = 4
        Me.swNenMae.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(192, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "年前"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(248, 117)
        Me.Controls.Add(Me.tabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Nengo 和暦西暦相互変換"
        Me.tabControl.ResumeLayout(False)
        Me.wsTabPage.ResumeLayout(False)
        Me.nengoGroupBox.ResumeLayout(False)
        Me.swTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
