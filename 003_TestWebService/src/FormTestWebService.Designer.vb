<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTestWebService
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBoxRes = New System.Windows.Forms.TextBox()
        Me.GroupBoxAddress = New System.Windows.Forms.GroupBox()
        Me.LabelAddress = New System.Windows.Forms.Label()
        Me.LabelHnr = New System.Windows.Forms.Label()
        Me.LabelStr = New System.Windows.Forms.Label()
        Me.TextBoxHnr = New System.Windows.Forms.TextBox()
        Me.TextBoxStr = New System.Windows.Forms.TextBox()
        Me.ButtonAddress3 = New System.Windows.Forms.Button()
        Me.ButtonAddress2 = New System.Windows.Forms.Button()
        Me.ButtonAddress = New System.Windows.Forms.Button()
        Me.LabelOrt = New System.Windows.Forms.Label()
        Me.TextBoxOrt = New System.Windows.Forms.TextBox()
        Me.LabelPlz = New System.Windows.Forms.Label()
        Me.TextBoxPlz = New System.Windows.Forms.TextBox()
        Me.GroupBoxUNPW = New System.Windows.Forms.GroupBox()
        Me.LabelPW = New System.Windows.Forms.Label()
        Me.LabelUN = New System.Windows.Forms.Label()
        Me.TextBoxPW = New System.Windows.Forms.TextBox()
        Me.TextBoxUN = New System.Windows.Forms.TextBox()
        Me.GroupBoxKtoPruef = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSearch = New System.Windows.Forms.CheckBox()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.LabelSearch = New System.Windows.Forms.Label()
        Me.TextBoxSearch = New System.Windows.Forms.TextBox()
        Me.ButtonTestIbanBic = New System.Windows.Forms.Button()
        Me.LabelBIC = New System.Windows.Forms.Label()
        Me.TextBoxBic = New System.Windows.Forms.TextBox()
        Me.LabelIBAN = New System.Windows.Forms.Label()
        Me.TextBoxIban = New System.Windows.Forms.TextBox()
        Me.ButtonTestBlzKto = New System.Windows.Forms.Button()
        Me.LabelKto = New System.Windows.Forms.Label()
        Me.TextBoxKto = New System.Windows.Forms.TextBox()
        Me.LabelBlz = New System.Windows.Forms.Label()
        Me.TextBoxBlz = New System.Windows.Forms.TextBox()
        Me.ButtonCc = New System.Windows.Forms.Button()
        Me.LabelCc = New System.Windows.Forms.Label()
        Me.TextBoxCc = New System.Windows.Forms.TextBox()
        Me.GroupBoxAddress.SuspendLayout()
        Me.GroupBoxUNPW.SuspendLayout()
        Me.GroupBoxKtoPruef.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxRes
        '
        Me.TextBoxRes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRes.Location = New System.Drawing.Point(14, 317)
        Me.TextBoxRes.Multiline = True
        Me.TextBoxRes.Name = "TextBoxRes"
        Me.TextBoxRes.ReadOnly = True
        Me.TextBoxRes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRes.Size = New System.Drawing.Size(613, 151)
        Me.TextBoxRes.TabIndex = 3
        '
        'GroupBoxAddress
        '
        Me.GroupBoxAddress.Controls.Add(Me.LabelAddress)
        Me.GroupBoxAddress.Controls.Add(Me.LabelHnr)
        Me.GroupBoxAddress.Controls.Add(Me.LabelStr)
        Me.GroupBoxAddress.Controls.Add(Me.TextBoxHnr)
        Me.GroupBoxAddress.Controls.Add(Me.TextBoxStr)
        Me.GroupBoxAddress.Controls.Add(Me.ButtonAddress3)
        Me.GroupBoxAddress.Controls.Add(Me.ButtonAddress2)
        Me.GroupBoxAddress.Controls.Add(Me.ButtonAddress)
        Me.GroupBoxAddress.Controls.Add(Me.LabelOrt)
        Me.GroupBoxAddress.Controls.Add(Me.TextBoxOrt)
        Me.GroupBoxAddress.Controls.Add(Me.LabelPlz)
        Me.GroupBoxAddress.Controls.Add(Me.TextBoxPlz)
        Me.GroupBoxAddress.Location = New System.Drawing.Point(14, 174)
        Me.GroupBoxAddress.Name = "GroupBoxAddress"
        Me.GroupBoxAddress.Size = New System.Drawing.Size(613, 137)
        Me.GroupBoxAddress.TabIndex = 2
        Me.GroupBoxAddress.TabStop = False
        Me.GroupBoxAddress.Text = "Adressen prüfen"
        '
        'LabelAddress
        '
        Me.LabelAddress.AutoSize = True
        Me.LabelAddress.Location = New System.Drawing.Point(6, 16)
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Size = New System.Drawing.Size(392, 26)
        Me.LabelAddress.TabIndex = 45
        Me.LabelAddress.Text = "Wird nur eine PLZ angegeben und der Ort leer gelassen, werden der Typ und die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Orte der PLZ ermittelt. Di" &
    "e Angabe von Straße (und ggf. Hausnummer) ist wahlfrei."
        '
        'LabelHnr
        '
        Me.LabelHnr.AutoSize = True
        Me.LabelHnr.Location = New System.Drawing.Point(251, 90)
        Me.LabelHnr.Name = "LabelHnr"
        Me.LabelHnr.Size = New System.Drawing.Size(69, 13)
        Me.LabelHnr.TabIndex = 44
        Me.LabelHnr.Text = "Hausnummer"
        '
        'LabelStr
        '
        Me.LabelStr.AutoSize = True
        Me.LabelStr.Location = New System.Drawing.Point(6, 90)
        Me.LabelStr.Name = "LabelStr"
        Me.LabelStr.Size = New System.Drawing.Size(38, 13)
        Me.LabelStr.TabIndex = 43
        Me.LabelStr.Text = "Straße"
        '
        'TextBoxHnr
        '
        Me.TextBoxHnr.Location = New System.Drawing.Point(254, 106)
        Me.TextBoxHnr.Name = "TextBoxHnr"
        Me.TextBoxHnr.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxHnr.TabIndex = 3
        Me.TextBoxHnr.Text = "12"
        '
        'TextBoxStr
        '
        Me.TextBoxStr.Location = New System.Drawing.Point(6, 106)
        Me.TextBoxStr.Name = "TextBoxStr"
        Me.TextBoxStr.Size = New System.Drawing.Size(236, 20)
        Me.TextBoxStr.TabIndex = 2
        Me.TextBoxStr.Text = "demo-str"
        '
        'ButtonAddress3
        '
        Me.ButtonAddress3.Location = New System.Drawing.Point(418, 106)
        Me.ButtonAddress3.Name = "ButtonAddress3"
        Me.ButtonAddress3.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddress3.TabIndex = 6
        Me.ButtonAddress3.Text = "Address&3"
        Me.ButtonAddress3.UseVisualStyleBackColor = True
        '
        'ButtonAddress2
        '
        Me.ButtonAddress2.Location = New System.Drawing.Point(418, 64)
        Me.ButtonAddress2.Name = "ButtonAddress2"
        Me.ButtonAddress2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddress2.TabIndex = 5
        Me.ButtonAddress2.Text = "Address&2"
        Me.ButtonAddress2.UseVisualStyleBackColor = True
        '
        'ButtonAddress
        '
        Me.ButtonAddress.Location = New System.Drawing.Point(418, 19)
        Me.ButtonAddress.Name = "ButtonAddress"
        Me.ButtonAddress.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddress.TabIndex = 4
        Me.ButtonAddress.Text = "&Address"
        Me.ButtonAddress.UseVisualStyleBackColor = True
        '
        'LabelOrt
        '
        Me.LabelOrt.AutoSize = True
        Me.LabelOrt.Location = New System.Drawing.Point(81, 51)
        Me.LabelOrt.Name = "LabelOrt"
        Me.LabelOrt.Size = New System.Drawing.Size(21, 13)
        Me.LabelOrt.TabIndex = 37
        Me.LabelOrt.Text = "Ort"
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.Location = New System.Drawing.Point(84, 67)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxOrt.TabIndex = 1
        Me.TextBoxOrt.Text = "demo-stadt"
        '
        'LabelPlz
        '
        Me.LabelPlz.AutoSize = True
        Me.LabelPlz.Location = New System.Drawing.Point(6, 51)
        Me.LabelPlz.Name = "LabelPlz"
        Me.LabelPlz.Size = New System.Drawing.Size(60, 13)
        Me.LabelPlz.TabIndex = 35
        Me.LabelPlz.Text = "Postleitzahl"
        '
        'TextBoxPlz
        '
        Me.TextBoxPlz.Location = New System.Drawing.Point(6, 67)
        Me.TextBoxPlz.Name = "TextBoxPlz"
        Me.TextBoxPlz.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxPlz.TabIndex = 0
        Me.TextBoxPlz.Text = "99999"
        '
        'GroupBoxUNPW
        '
        Me.GroupBoxUNPW.Controls.Add(Me.LabelPW)
        Me.GroupBoxUNPW.Controls.Add(Me.LabelUN)
        Me.GroupBoxUNPW.Controls.Add(Me.TextBoxPW)
        Me.GroupBoxUNPW.Controls.Add(Me.TextBoxUN)
        Me.GroupBoxUNPW.Location = New System.Drawing.Point(14, 12)
        Me.GroupBoxUNPW.Name = "GroupBoxUNPW"
        Me.GroupBoxUNPW.Size = New System.Drawing.Size(613, 45)
        Me.GroupBoxUNPW.TabIndex = 0
        Me.GroupBoxUNPW.TabStop = False
        Me.GroupBoxUNPW.Text = "Zugangsdaten"
        '
        'LabelPW
        '
        Me.LabelPW.AutoSize = True
        Me.LabelPW.Location = New System.Drawing.Point(228, 19)
        Me.LabelPW.Name = "LabelPW"
        Me.LabelPW.Size = New System.Drawing.Size(55, 13)
        Me.LabelPW.TabIndex = 34
        Me.LabelPW.Text = "Kennwort:"
        '
        'LabelUN
        '
        Me.LabelUN.AutoSize = True
        Me.LabelUN.Location = New System.Drawing.Point(6, 19)
        Me.LabelUN.Name = "LabelUN"
        Me.LabelUN.Size = New System.Drawing.Size(78, 13)
        Me.LabelUN.TabIndex = 33
        Me.LabelUN.Text = "Benutzername:"
        '
        'TextBoxPW
        '
        Me.TextBoxPW.Location = New System.Drawing.Point(289, 16)
        Me.TextBoxPW.Name = "TextBoxPW"
        Me.TextBoxPW.Size = New System.Drawing.Size(133, 20)
        Me.TextBoxPW.TabIndex = 1
        Me.TextBoxPW.Text = "demo"
        '
        'TextBoxUN
        '
        Me.TextBoxUN.Location = New System.Drawing.Point(84, 16)
        Me.TextBoxUN.Name = "TextBoxUN"
        Me.TextBoxUN.Size = New System.Drawing.Size(133, 20)
        Me.TextBoxUN.TabIndex = 0
        Me.TextBoxUN.Text = "demo"
        '
        'GroupBoxKtoPruef
        '
        Me.GroupBoxKtoPruef.Controls.Add(Me.CheckBoxSearch)
        Me.GroupBoxKtoPruef.Controls.Add(Me.ButtonSearch)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelSearch)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxSearch)
        Me.GroupBoxKtoPruef.Controls.Add(Me.ButtonTestIbanBic)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelBIC)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxBic)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelIBAN)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxIban)
        Me.GroupBoxKtoPruef.Controls.Add(Me.ButtonTestBlzKto)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelKto)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxKto)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelBlz)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxBlz)
        Me.GroupBoxKtoPruef.Controls.Add(Me.ButtonCc)
        Me.GroupBoxKtoPruef.Controls.Add(Me.LabelCc)
        Me.GroupBoxKtoPruef.Controls.Add(Me.TextBoxCc)
        Me.GroupBoxKtoPruef.Location = New System.Drawing.Point(14, 63)
        Me.GroupBoxKtoPruef.Name = "GroupBoxKtoPruef"
        Me.GroupBoxKtoPruef.Size = New System.Drawing.Size(613, 105)
        Me.GroupBoxKtoPruef.TabIndex = 1
        Me.GroupBoxKtoPruef.TabStop = False
        Me.GroupBoxKtoPruef.Text = "Kontonummern prüfen"
        '
        'CheckBoxSearch
        '
        Me.CheckBoxSearch.AutoSize = True
        Me.CheckBoxSearch.Location = New System.Drawing.Point(437, 56)
        Me.CheckBoxSearch.Name = "CheckBoxSearch"
        Me.CheckBoxSearch.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxSearch.TabIndex = 9
        Me.CheckBoxSearch.Text = "Auch Fragmente)"
        Me.CheckBoxSearch.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.Location = New System.Drawing.Point(529, 73)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSearch.TabIndex = 10
        Me.ButtonSearch.Text = "&Search"
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'LabelSearch
        '
        Me.LabelSearch.AutoSize = True
        Me.LabelSearch.Location = New System.Drawing.Point(359, 56)
        Me.LabelSearch.Name = "LabelSearch"
        Me.LabelSearch.Size = New System.Drawing.Size(79, 13)
        Me.LabelSearch.TabIndex = 28
        Me.LabelSearch.Text = "Bankensuche ("
        '
        'TextBoxSearch
        '
        Me.TextBoxSearch.Location = New System.Drawing.Point(362, 73)
        Me.TextBoxSearch.Name = "TextBoxSearch"
        Me.TextBoxSearch.Size = New System.Drawing.Size(161, 20)
        Me.TextBoxSearch.TabIndex = 8
        Me.TextBoxSearch.Text = "demo-bank"
        '
        'ButtonTestIbanBic
        '
        Me.ButtonTestIbanBic.Location = New System.Drawing.Point(273, 70)
        Me.ButtonTestIbanBic.Name = "ButtonTestIbanBic"
        Me.ButtonTestIbanBic.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTestIbanBic.TabIndex = 7
        Me.ButtonTestIbanBic.Text = "Test&IbanBic"
        Me.ButtonTestIbanBic.UseVisualStyleBackColor = True
        '
        'LabelBIC
        '
        Me.LabelBIC.AutoSize = True
        Me.LabelBIC.Location = New System.Drawing.Point(167, 56)
        Me.LabelBIC.Name = "LabelBIC"
        Me.LabelBIC.Size = New System.Drawing.Size(24, 13)
        Me.LabelBIC.TabIndex = 25
        Me.LabelBIC.Text = "BIC"
        '
        'TextBoxBic
        '
        Me.TextBoxBic.Location = New System.Drawing.Point(167, 72)
        Me.TextBoxBic.Name = "TextBoxBic"
        Me.TextBoxBic.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBic.TabIndex = 6
        Me.TextBoxBic.Text = "ABNKDEFFXXX"
        '
        'LabelIBAN
        '
        Me.LabelIBAN.AutoSize = True
        Me.LabelIBAN.Location = New System.Drawing.Point(6, 56)
        Me.LabelIBAN.Name = "LabelIBAN"
        Me.LabelIBAN.Size = New System.Drawing.Size(32, 13)
        Me.LabelIBAN.TabIndex = 23
        Me.LabelIBAN.Text = "IBAN"
        '
        'TextBoxIban
        '
        Me.TextBoxIban.Location = New System.Drawing.Point(9, 72)
        Me.TextBoxIban.Name = "TextBoxIban"
        Me.TextBoxIban.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxIban.TabIndex = 5
        Me.TextBoxIban.Text = "XX00100000000000000002"
        '
        'ButtonTestBlzKto
        '
        Me.ButtonTestBlzKto.Location = New System.Drawing.Point(167, 30)
        Me.ButtonTestBlzKto.Name = "ButtonTestBlzKto"
        Me.ButtonTestBlzKto.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTestBlzKto.TabIndex = 2
        Me.ButtonTestBlzKto.Text = "Test&BlzKto"
        Me.ButtonTestBlzKto.UseVisualStyleBackColor = True
        '
        'LabelKto
        '
        Me.LabelKto.AutoSize = True
        Me.LabelKto.Location = New System.Drawing.Point(81, 17)
        Me.LabelKto.Name = "LabelKto"
        Me.LabelKto.Size = New System.Drawing.Size(72, 13)
        Me.LabelKto.TabIndex = 20
        Me.LabelKto.Text = "Kontonummer"
        '
        'TextBoxKto
        '
        Me.TextBoxKto.Location = New System.Drawing.Point(84, 33)
        Me.TextBoxKto.Name = "TextBoxKto"
        Me.TextBoxKto.Size = New System.Drawing.Size(77, 20)
        Me.TextBoxKto.TabIndex = 1
        Me.TextBoxKto.Text = "1234"
        '
        'LabelBlz
        '
        Me.LabelBlz.AutoSize = True
        Me.LabelBlz.Location = New System.Drawing.Point(6, 17)
        Me.LabelBlz.Name = "LabelBlz"
        Me.LabelBlz.Size = New System.Drawing.Size(64, 13)
        Me.LabelBlz.TabIndex = 18
        Me.LabelBlz.Text = "Bankleitzahl"
        '
        'TextBoxBlz
        '
        Me.TextBoxBlz.Location = New System.Drawing.Point(9, 33)
        Me.TextBoxBlz.Name = "TextBoxBlz"
        Me.TextBoxBlz.Size = New System.Drawing.Size(61, 20)
        Me.TextBoxBlz.TabIndex = 0
        Me.TextBoxBlz.Text = "89999999"
        '
        'ButtonCc
        '
        Me.ButtonCc.Location = New System.Drawing.Point(485, 33)
        Me.ButtonCc.Name = "ButtonCc"
        Me.ButtonCc.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCc.TabIndex = 4
        Me.ButtonCc.Text = "Test&Cc"
        Me.ButtonCc.UseVisualStyleBackColor = True
        '
        'LabelCc
        '
        Me.LabelCc.AutoSize = True
        Me.LabelCc.Location = New System.Drawing.Point(270, 16)
        Me.LabelCc.Name = "LabelCc"
        Me.LabelCc.Size = New System.Drawing.Size(58, 13)
        Me.LabelCc.TabIndex = 15
        Me.LabelCc.Text = "Kreditkarte"
        '
        'TextBoxCc
        '
        Me.TextBoxCc.Location = New System.Drawing.Point(273, 33)
        Me.TextBoxCc.Name = "TextBoxCc"
        Me.TextBoxCc.Size = New System.Drawing.Size(206, 20)
        Me.TextBoxCc.TabIndex = 3
        Me.TextBoxCc.Text = "4556000400074992"
        '
        'FormTestWebService
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 480)
        Me.Controls.Add(Me.GroupBoxKtoPruef)
        Me.Controls.Add(Me.GroupBoxUNPW)
        Me.Controls.Add(Me.GroupBoxAddress)
        Me.Controls.Add(Me.TextBoxRes)
        Me.Name = "FormTestWebService"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dortara-WebServices"
        Me.GroupBoxAddress.ResumeLayout(False)
        Me.GroupBoxAddress.PerformLayout()
        Me.GroupBoxUNPW.ResumeLayout(False)
        Me.GroupBoxUNPW.PerformLayout()
        Me.GroupBoxKtoPruef.ResumeLayout(False)
        Me.GroupBoxKtoPruef.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxRes As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAddress As System.Windows.Forms.GroupBox
    Friend WithEvents LabelAddress As System.Windows.Forms.Label
    Friend WithEvents LabelHnr As System.Windows.Forms.Label
    Friend WithEvents LabelStr As System.Windows.Forms.Label
    Friend WithEvents TextBoxHnr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStr As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddress3 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddress2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddress As System.Windows.Forms.Button
    Friend WithEvents LabelOrt As System.Windows.Forms.Label
    Friend WithEvents TextBoxOrt As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlz As System.Windows.Forms.Label
    Friend WithEvents TextBoxPlz As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxUNPW As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPW As System.Windows.Forms.Label
    Friend WithEvents LabelUN As System.Windows.Forms.Label
    Friend WithEvents TextBoxPW As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUN As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxKtoPruef As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSearch As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents LabelSearch As System.Windows.Forms.Label
    Friend WithEvents TextBoxSearch As System.Windows.Forms.TextBox
    Friend WithEvents ButtonTestIbanBic As System.Windows.Forms.Button
    Friend WithEvents LabelBIC As System.Windows.Forms.Label
    Friend WithEvents TextBoxBic As System.Windows.Forms.TextBox
    Friend WithEvents LabelIBAN As System.Windows.Forms.Label
    Friend WithEvents TextBoxIban As System.Windows.Forms.TextBox
    Friend WithEvents ButtonTestBlzKto As System.Windows.Forms.Button
    Friend WithEvents LabelKto As System.Windows.Forms.Label
    Friend WithEvents TextBoxKto As System.Windows.Forms.TextBox
    Friend WithEvents LabelBlz As System.Windows.Forms.Label
    Friend WithEvents TextBoxBlz As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCc As System.Windows.Forms.Button
    Friend WithEvents LabelCc As System.Windows.Forms.Label
    Friend WithEvents TextBoxCc As System.Windows.Forms.TextBox

End Class
