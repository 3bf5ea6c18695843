<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CardsCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PlayerCard1SelectBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PlayerCard2SelectBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DealerUpCardSelectBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Dealer22CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PeekOn10onlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.SurrAfterDoubleCheckBox = New System.Windows.Forms.CheckBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.NoDoubleCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.SplitAcesNotCheck = New System.Windows.Forms.CheckBox()
        Me.Ace10SplitBJCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.BJPays75Check = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TiesLost17CheckBox = New System.Windows.Forms.CheckBox()
        Me.TiesLost18CheckBox = New System.Windows.Forms.CheckBox()
        Me.TiesLost19CheckBox = New System.Windows.Forms.CheckBox()
        Me.TiesLost20CheckBox = New System.Windows.Forms.CheckBox()
        Me.TiesLost21CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.FiveCard21CheckBox = New System.Windows.Forms.CheckBox()
        Me.SixCard21WinCheckBox = New System.Windows.Forms.CheckBox()
        Me.SevenCard21WinCheckBox = New System.Windows.Forms.CheckBox()
        Me.SevensMixWinCheckBox = New System.Windows.Forms.CheckBox()
        Me.Six78WinCheckBox = New System.Windows.Forms.CheckBox()
        Me.BonusPaysSplitsCheckBox = New System.Windows.Forms.CheckBox()
        Me.WinWith5CardsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SixCard20CheckBox = New System.Windows.Forms.CheckBox()
        Me.Count21AutoWinCheckBox = New System.Windows.Forms.CheckBox()
        Me.P21vsBJPushCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Question1 = New System.Windows.Forms.Button()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.CardsCheckBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 108)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Shoe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Number of decks"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "1.5", "2", "2.5", "3", "4", "5", "6", "8"})
        Me.ComboBox1.Location = New System.Drawing.Point(160, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Deck penetration (%)"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"0", "50", "60", "70", "75", "80", "85", "90"})
        Me.ComboBox2.Location = New System.Drawing.Point(160, 51)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox2.TabIndex = 5
        Me.ComboBox2.Text = "75"
        '
        'CardsCheckBox
        '
        Me.CardsCheckBox.AutoSize = True
        Me.CardsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardsCheckBox.Location = New System.Drawing.Point(10, 80)
        Me.CardsCheckBox.Name = "CardsCheckBox"
        Me.CardsCheckBox.Size = New System.Drawing.Size(241, 17)
        Me.CardsCheckBox.TabIndex = 6
        Me.CardsCheckBox.Text = "Spanish deck (no 10s, 48 cards)"
        Me.CardsCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PlayerCard1SelectBox)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PlayerCard2SelectBox)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.DealerUpCardSelectBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(15, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(239, 108)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Preset cards (NO = random)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Player first card"
        '
        'PlayerCard1SelectBox
        '
        Me.PlayerCard1SelectBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlayerCard1SelectBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerCard1SelectBox.FormattingEnabled = True
        Me.PlayerCard1SelectBox.Items.AddRange(New Object() {"NO", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T"})
        Me.PlayerCard1SelectBox.Location = New System.Drawing.Point(160, 24)
        Me.PlayerCard1SelectBox.Name = "PlayerCard1SelectBox"
        Me.PlayerCard1SelectBox.Size = New System.Drawing.Size(60, 21)
        Me.PlayerCard1SelectBox.TabIndex = 9
        Me.PlayerCard1SelectBox.Text = "NO"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Player second card"
        '
        'PlayerCard2SelectBox
        '
        Me.PlayerCard2SelectBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlayerCard2SelectBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerCard2SelectBox.FormattingEnabled = True
        Me.PlayerCard2SelectBox.Items.AddRange(New Object() {"NO", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T"})
        Me.PlayerCard2SelectBox.Location = New System.Drawing.Point(160, 51)
        Me.PlayerCard2SelectBox.Name = "PlayerCard2SelectBox"
        Me.PlayerCard2SelectBox.Size = New System.Drawing.Size(60, 21)
        Me.PlayerCard2SelectBox.TabIndex = 11
        Me.PlayerCard2SelectBox.Text = "NO"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Dealer up card"
        '
        'DealerUpCardSelectBox
        '
        Me.DealerUpCardSelectBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DealerUpCardSelectBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerUpCardSelectBox.FormattingEnabled = True
        Me.DealerUpCardSelectBox.Items.AddRange(New Object() {"NO", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T"})
        Me.DealerUpCardSelectBox.Location = New System.Drawing.Point(160, 78)
        Me.DealerUpCardSelectBox.Name = "DealerUpCardSelectBox"
        Me.DealerUpCardSelectBox.Size = New System.Drawing.Size(60, 21)
        Me.DealerUpCardSelectBox.TabIndex = 13
        Me.DealerUpCardSelectBox.Text = "NO"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton17)
        Me.GroupBox3.Controls.Add(Me.RadioButton18)
        Me.GroupBox3.Controls.Add(Me.Dealer22CheckBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 270)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(239, 95)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dealer soft 17"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(192, 17)
        Me.RadioButton17.TabIndex = 15
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Dealer stands on soft 17"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton18.TabIndex = 16
        Me.RadioButton18.Text = "Dealer hits soft 17"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'Dealer22CheckBox
        '
        Me.Dealer22CheckBox.AutoSize = True
        Me.Dealer22CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dealer22CheckBox.Location = New System.Drawing.Point(10, 68)
        Me.Dealer22CheckBox.Name = "Dealer22CheckBox"
        Me.Dealer22CheckBox.Size = New System.Drawing.Size(206, 17)
        Me.Dealer22CheckBox.TabIndex = 17
        Me.Dealer22CheckBox.Text = "Dealer 22 pushes (no bust)"
        Me.Dealer22CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.PeekOn10onlyCheckBox)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(262, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(239, 145)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dealer peek for blackjack"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(199, 17)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Dealer peeks with A or 10"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(192, 17)
        Me.RadioButton2.TabIndex = 20
        Me.RadioButton2.Text = "Dealer peeks with A only"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PeekOn10onlyCheckBox
        '
        Me.PeekOn10onlyCheckBox.AutoSize = True
        Me.PeekOn10onlyCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeekOn10onlyCheckBox.Location = New System.Drawing.Point(10, 68)
        Me.PeekOn10onlyCheckBox.Name = "PeekOn10onlyCheckBox"
        Me.PeekOn10onlyCheckBox.Size = New System.Drawing.Size(199, 17)
        Me.PeekOn10onlyCheckBox.TabIndex = 21
        Me.PeekOn10onlyCheckBox.Text = "Dealer peeks with 10 only"
        Me.PeekOn10onlyCheckBox.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(10, 91)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(206, 17)
        Me.RadioButton3.TabIndex = 22
        Me.RadioButton3.Text = "No peek, lose original bet"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(10, 114)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(178, 17)
        Me.RadioButton4.TabIndex = 23
        Me.RadioButton4.Text = "No peek, lose all bets"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Controls.Add(Me.CheckBox4)
        Me.GroupBox5.Controls.Add(Me.SurrAfterDoubleCheckBox)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(262, 192)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(239, 188)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Surrender"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton6.TabIndex = 25
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Surrender permitted"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(28, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(129, 17)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "Early surrender"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(28, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox3.TabIndex = 27
        Me.CheckBox3.Text = "Late surrender"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(28, 91)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(171, 17)
        Me.CheckBox2.TabIndex = 28
        Me.CheckBox2.Text = "Surrender after split"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(28, 114)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(178, 17)
        Me.CheckBox4.TabIndex = 29
        Me.CheckBox4.Text = "Surrender on any cards"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'SurrAfterDoubleCheckBox
        '
        Me.SurrAfterDoubleCheckBox.AutoSize = True
        Me.SurrAfterDoubleCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurrAfterDoubleCheckBox.Location = New System.Drawing.Point(28, 137)
        Me.SurrAfterDoubleCheckBox.Name = "SurrAfterDoubleCheckBox"
        Me.SurrAfterDoubleCheckBox.Size = New System.Drawing.Size(178, 17)
        Me.SurrAfterDoubleCheckBox.TabIndex = 30
        Me.SurrAfterDoubleCheckBox.Text = "Surrender after double"
        Me.SurrAfterDoubleCheckBox.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(10, 160)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton7.TabIndex = 31
        Me.RadioButton7.Text = "No surrender"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox6)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.CheckBox7)
        Me.GroupBox6.Controls.Add(Me.CheckBox8)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.Controls.Add(Me.NoDoubleCheckBox)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(509, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(239, 165)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Doubling"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox6.TabIndex = 33
        Me.CheckBox6.Text = "Double after split"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(227, 17)
        Me.CheckBox10.TabIndex = 34
        Me.CheckBox10.Text = "Double on any number of cards"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(206, 17)
        Me.CheckBox7.TabIndex = 35
        Me.CheckBox7.Text = "Double on hard totals only"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(10, 91)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox8.TabIndex = 36
        Me.CheckBox8.Text = "Double on 10 or 11 only"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(10, 114)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(206, 17)
        Me.CheckBox9.TabIndex = 37
        Me.CheckBox9.Text = "Double on 9, 10 or 11 only"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'NoDoubleCheckBox
        '
        Me.NoDoubleCheckBox.AutoSize = True
        Me.NoDoubleCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoDoubleCheckBox.Location = New System.Drawing.Point(10, 137)
        Me.NoDoubleCheckBox.Name = "NoDoubleCheckBox"
        Me.NoDoubleCheckBox.Size = New System.Drawing.Size(101, 17)
        Me.NoDoubleCheckBox.TabIndex = 38
        Me.NoDoubleCheckBox.Text = "No doubling"
        Me.NoDoubleCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton8)
        Me.GroupBox7.Controls.Add(Me.RadioButton9)
        Me.GroupBox7.Controls.Add(Me.RadioButton10)
        Me.GroupBox7.Controls.Add(Me.RadioButton11)
        Me.GroupBox7.Controls.Add(Me.CheckBox5)
        Me.GroupBox7.Controls.Add(Me.CheckBox16)
        Me.GroupBox7.Controls.Add(Me.SplitAcesNotCheck)
        Me.GroupBox7.Controls.Add(Me.Ace10SplitBJCheckBox)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(509, 212)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(239, 211)
        Me.GroupBox7.TabIndex = 39
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Splits"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton8.TabIndex = 40
        Me.RadioButton8.Text = "No splits"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(164, 17)
        Me.RadioButton9.TabIndex = 41
        Me.RadioButton9.Text = "Split once (2 hands)"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(10, 68)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(171, 17)
        Me.RadioButton10.TabIndex = 42
        Me.RadioButton10.Text = "Split twice (3 hands)"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(10, 91)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(185, 17)
        Me.RadioButton11.TabIndex = 43
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Split 3 times (4 hands)"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(10, 114)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox5.TabIndex = 44
        Me.CheckBox5.Text = "Resplit aces"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(10, 137)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox16.TabIndex = 45
        Me.CheckBox16.Text = "Draw to split aces"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'SplitAcesNotCheck
        '
        Me.SplitAcesNotCheck.AutoSize = True
        Me.SplitAcesNotCheck.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitAcesNotCheck.Location = New System.Drawing.Point(10, 160)
        Me.SplitAcesNotCheck.Name = "SplitAcesNotCheck"
        Me.SplitAcesNotCheck.Size = New System.Drawing.Size(171, 17)
        Me.SplitAcesNotCheck.TabIndex = 46
        Me.SplitAcesNotCheck.Text = "Aces may not be split"
        Me.SplitAcesNotCheck.UseVisualStyleBackColor = True
        '
        'Ace10SplitBJCheckBox
        '
        Me.Ace10SplitBJCheckBox.AutoSize = True
        Me.Ace10SplitBJCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ace10SplitBJCheckBox.Location = New System.Drawing.Point(10, 183)
        Me.Ace10SplitBJCheckBox.Name = "Ace10SplitBJCheckBox"
        Me.Ace10SplitBJCheckBox.Size = New System.Drawing.Size(185, 17)
        Me.Ace10SplitBJCheckBox.TabIndex = 47
        Me.Ace10SplitBJCheckBox.Text = "Split A+10 counts as BJ"
        Me.Ace10SplitBJCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton16)
        Me.GroupBox8.Controls.Add(Me.RadioButton19)
        Me.GroupBox8.Controls.Add(Me.RadioButton5)
        Me.GroupBox8.Controls.Add(Me.RadioButton14)
        Me.GroupBox8.Controls.Add(Me.RadioButton15)
        Me.GroupBox8.Controls.Add(Me.BJPays75Check)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(756, 40)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(239, 95)
        Me.GroupBox8.TabIndex = 48
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Blackjack pays"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton16.TabIndex = 49
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "3:2"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton19.TabIndex = 50
        Me.RadioButton19.Text = "6:5"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(10, 68)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton5.TabIndex = 51
        Me.RadioButton5.Text = "1:1"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(125, 22)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton14.TabIndex = 52
        Me.RadioButton14.Text = "2:1"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.Location = New System.Drawing.Point(125, 45)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton15.TabIndex = 53
        Me.RadioButton15.Text = "3:1"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'BJPays75Check
        '
        Me.BJPays75Check.AutoSize = True
        Me.BJPays75Check.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BJPays75Check.Location = New System.Drawing.Point(125, 68)
        Me.BJPays75Check.Name = "BJPays75Check"
        Me.BJPays75Check.Size = New System.Drawing.Size(45, 17)
        Me.BJPays75Check.TabIndex = 54
        Me.BJPays75Check.Text = "7:5"
        Me.BJPays75Check.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton12)
        Me.GroupBox9.Controls.Add(Me.RadioButton13)
        Me.GroupBox9.Controls.Add(Me.RadioButton20)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(756, 142)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(239, 95)
        Me.GroupBox9.TabIndex = 55
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Player BJ vs dealer BJ"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton12.TabIndex = 56
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Push (tie)"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton13.TabIndex = 57
        Me.RadioButton13.Text = "Player wins"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(10, 68)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton20.TabIndex = 58
        Me.RadioButton20.Text = "Dealer wins"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TiesLost17CheckBox)
        Me.GroupBox10.Controls.Add(Me.TiesLost18CheckBox)
        Me.GroupBox10.Controls.Add(Me.TiesLost19CheckBox)
        Me.GroupBox10.Controls.Add(Me.TiesLost20CheckBox)
        Me.GroupBox10.Controls.Add(Me.TiesLost21CheckBox)
        Me.GroupBox10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(756, 244)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(239, 95)
        Me.GroupBox10.TabIndex = 59
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Player loses ties on"
        '
        'TiesLost17CheckBox
        '
        Me.TiesLost17CheckBox.AutoSize = True
        Me.TiesLost17CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiesLost17CheckBox.Location = New System.Drawing.Point(10, 22)
        Me.TiesLost17CheckBox.Name = "TiesLost17CheckBox"
        Me.TiesLost17CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TiesLost17CheckBox.TabIndex = 60
        Me.TiesLost17CheckBox.Text = "Tie at 17"
        Me.TiesLost17CheckBox.UseVisualStyleBackColor = True
        '
        'TiesLost18CheckBox
        '
        Me.TiesLost18CheckBox.AutoSize = True
        Me.TiesLost18CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiesLost18CheckBox.Location = New System.Drawing.Point(10, 45)
        Me.TiesLost18CheckBox.Name = "TiesLost18CheckBox"
        Me.TiesLost18CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TiesLost18CheckBox.TabIndex = 61
        Me.TiesLost18CheckBox.Text = "Tie at 18"
        Me.TiesLost18CheckBox.UseVisualStyleBackColor = True
        '
        'TiesLost19CheckBox
        '
        Me.TiesLost19CheckBox.AutoSize = True
        Me.TiesLost19CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiesLost19CheckBox.Location = New System.Drawing.Point(10, 68)
        Me.TiesLost19CheckBox.Name = "TiesLost19CheckBox"
        Me.TiesLost19CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TiesLost19CheckBox.TabIndex = 62
        Me.TiesLost19CheckBox.Text = "Tie at 19"
        Me.TiesLost19CheckBox.UseVisualStyleBackColor = True
        '
        'TiesLost20CheckBox
        '
        Me.TiesLost20CheckBox.AutoSize = True
        Me.TiesLost20CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiesLost20CheckBox.Location = New System.Drawing.Point(125, 22)
        Me.TiesLost20CheckBox.Name = "TiesLost20CheckBox"
        Me.TiesLost20CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TiesLost20CheckBox.TabIndex = 63
        Me.TiesLost20CheckBox.Text = "Tie at 20"
        Me.TiesLost20CheckBox.UseVisualStyleBackColor = True
        '
        'TiesLost21CheckBox
        '
        Me.TiesLost21CheckBox.AutoSize = True
        Me.TiesLost21CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiesLost21CheckBox.Location = New System.Drawing.Point(125, 45)
        Me.TiesLost21CheckBox.Name = "TiesLost21CheckBox"
        Me.TiesLost21CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TiesLost21CheckBox.TabIndex = 64
        Me.TiesLost21CheckBox.Text = "Tie at 21"
        Me.TiesLost21CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox17)
        Me.GroupBox11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(756, 346)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(239, 50)
        Me.GroupBox11.TabIndex = 65
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Insurance"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(143, 17)
        Me.CheckBox17.TabIndex = 66
        Me.CheckBox17.Text = "Insurance allowed"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.FiveCard21CheckBox)
        Me.GroupBox12.Controls.Add(Me.SixCard21WinCheckBox)
        Me.GroupBox12.Controls.Add(Me.SevenCard21WinCheckBox)
        Me.GroupBox12.Controls.Add(Me.SevensMixWinCheckBox)
        Me.GroupBox12.Controls.Add(Me.Six78WinCheckBox)
        Me.GroupBox12.Controls.Add(Me.BonusPaysSplitsCheckBox)
        Me.GroupBox12.Controls.Add(Me.WinWith5CardsCheckBox)
        Me.GroupBox12.Controls.Add(Me.SixCard20CheckBox)
        Me.GroupBox12.Controls.Add(Me.Count21AutoWinCheckBox)
        Me.GroupBox12.Controls.Add(Me.P21vsBJPushCheckBox)
        Me.GroupBox12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(15, 430)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(980, 95)
        Me.GroupBox12.TabIndex = 67
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Bonuses and player wins"
        '
        'FiveCard21CheckBox
        '
        Me.FiveCard21CheckBox.AutoSize = True
        Me.FiveCard21CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiveCard21CheckBox.Location = New System.Drawing.Point(10, 22)
        Me.FiveCard21CheckBox.Name = "FiveCard21CheckBox"
        Me.FiveCard21CheckBox.Size = New System.Drawing.Size(164, 17)
        Me.FiveCard21CheckBox.TabIndex = 68
        Me.FiveCard21CheckBox.Text = "5-card 21 pays bonus"
        Me.FiveCard21CheckBox.UseVisualStyleBackColor = True
        '
        'SixCard21WinCheckBox
        '
        Me.SixCard21WinCheckBox.AutoSize = True
        Me.SixCard21WinCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixCard21WinCheckBox.Location = New System.Drawing.Point(10, 45)
        Me.SixCard21WinCheckBox.Name = "SixCard21WinCheckBox"
        Me.SixCard21WinCheckBox.Size = New System.Drawing.Size(164, 17)
        Me.SixCard21WinCheckBox.TabIndex = 69
        Me.SixCard21WinCheckBox.Text = "6-card 21 pays bonus"
        Me.SixCard21WinCheckBox.UseVisualStyleBackColor = True
        '
        'SevenCard21WinCheckBox
        '
        Me.SevenCard21WinCheckBox.AutoSize = True
        Me.SevenCard21WinCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SevenCard21WinCheckBox.Location = New System.Drawing.Point(10, 68)
        Me.SevenCard21WinCheckBox.Name = "SevenCard21WinCheckBox"
        Me.SevenCard21WinCheckBox.Size = New System.Drawing.Size(164, 17)
        Me.SevenCard21WinCheckBox.TabIndex = 70
        Me.SevenCard21WinCheckBox.Text = "7-card 21 pays bonus"
        Me.SevenCard21WinCheckBox.UseVisualStyleBackColor = True
        '
        'SevensMixWinCheckBox
        '
        Me.SevensMixWinCheckBox.AutoSize = True
        Me.SevensMixWinCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SevensMixWinCheckBox.Location = New System.Drawing.Point(257, 22)
        Me.SevensMixWinCheckBox.Name = "SevensMixWinCheckBox"
        Me.SevensMixWinCheckBox.Size = New System.Drawing.Size(136, 17)
        Me.SevensMixWinCheckBox.TabIndex = 71
        Me.SevensMixWinCheckBox.Text = "7-7-7 pays bonus"
        Me.SevensMixWinCheckBox.UseVisualStyleBackColor = True
        '
        'Six78WinCheckBox
        '
        Me.Six78WinCheckBox.AutoSize = True
        Me.Six78WinCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Six78WinCheckBox.Location = New System.Drawing.Point(257, 45)
        Me.Six78WinCheckBox.Name = "Six78WinCheckBox"
        Me.Six78WinCheckBox.Size = New System.Drawing.Size(136, 17)
        Me.Six78WinCheckBox.TabIndex = 72
        Me.Six78WinCheckBox.Text = "6-7-8 pays bonus"
        Me.Six78WinCheckBox.UseVisualStyleBackColor = True
        '
        'BonusPaysSplitsCheckBox
        '
        Me.BonusPaysSplitsCheckBox.AutoSize = True
        Me.BonusPaysSplitsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BonusPaysSplitsCheckBox.Location = New System.Drawing.Point(257, 68)
        Me.BonusPaysSplitsCheckBox.Name = "BonusPaysSplitsCheckBox"
        Me.BonusPaysSplitsCheckBox.Size = New System.Drawing.Size(192, 17)
        Me.BonusPaysSplitsCheckBox.TabIndex = 73
        Me.BonusPaysSplitsCheckBox.Text = "Bonuses paid after split"
        Me.BonusPaysSplitsCheckBox.UseVisualStyleBackColor = True
        '
        'WinWith5CardsCheckBox
        '
        Me.WinWith5CardsCheckBox.AutoSize = True
        Me.WinWith5CardsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinWith5CardsCheckBox.Location = New System.Drawing.Point(504, 22)
        Me.WinWith5CardsCheckBox.Name = "WinWith5CardsCheckBox"
        Me.WinWith5CardsCheckBox.Size = New System.Drawing.Size(164, 17)
        Me.WinWith5CardsCheckBox.TabIndex = 74
        Me.WinWith5CardsCheckBox.Text = "5 cards under 21 win"
        Me.WinWith5CardsCheckBox.UseVisualStyleBackColor = True
        '
        'SixCard20CheckBox
        '
        Me.SixCard20CheckBox.AutoSize = True
        Me.SixCard20CheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixCard20CheckBox.Location = New System.Drawing.Point(504, 45)
        Me.SixCard20CheckBox.Name = "SixCard20CheckBox"
        Me.SixCard20CheckBox.Size = New System.Drawing.Size(178, 17)
        Me.SixCard20CheckBox.TabIndex = 75
        Me.SixCard20CheckBox.Text = "6 cards under 21 stand"
        Me.SixCard20CheckBox.UseVisualStyleBackColor = True
        '
        'Count21AutoWinCheckBox
        '
        Me.Count21AutoWinCheckBox.AutoSize = True
        Me.Count21AutoWinCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Count21AutoWinCheckBox.Location = New System.Drawing.Point(751, 22)
        Me.Count21AutoWinCheckBox.Name = "Count21AutoWinCheckBox"
        Me.Count21AutoWinCheckBox.Size = New System.Drawing.Size(171, 17)
        Me.Count21AutoWinCheckBox.TabIndex = 76
        Me.Count21AutoWinCheckBox.Text = "Player 21 always wins"
        Me.Count21AutoWinCheckBox.UseVisualStyleBackColor = True
        '
        'P21vsBJPushCheckBox
        '
        Me.P21vsBJPushCheckBox.AutoSize = True
        Me.P21vsBJPushCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P21vsBJPushCheckBox.Location = New System.Drawing.Point(751, 45)
        Me.P21vsBJPushCheckBox.Name = "P21vsBJPushCheckBox"
        Me.P21vsBJPushCheckBox.Size = New System.Drawing.Size(206, 17)
        Me.P21vsBJPushCheckBox.TabIndex = 77
        Me.P21vsBJPushCheckBox.Text = "Player 21 pushes dealer BJ"
        Me.P21vsBJPushCheckBox.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(15, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 20)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "GAME RULES"
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Lavender
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Question1.Location = New System.Drawing.Point(140, 8)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(24, 24)
        Me.Question1.TabIndex = 79
        Me.Question1.TabStop = False
        Me.Question1.Text = "?"
        Me.Question1.UseVisualStyleBackColor = False
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 80
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'CancelTip
        '
        Me.CancelTip.BackColor = System.Drawing.SystemColors.Info
        Me.CancelTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelTip.Location = New System.Drawing.Point(148, 591)
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Size = New System.Drawing.Size(119, 17)
        Me.CancelTip.TabIndex = 81
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 82
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = True
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 83
        Me.ButtonFinished.TabStop = False
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseCompatibleTextRendering = True
        Me.ButtonFinished.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonFinished)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Game Rules"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CardsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PlayerCard1SelectBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PlayerCard2SelectBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DealerUpCardSelectBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Dealer22CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PeekOn10onlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents SurrAfterDoubleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents NoDoubleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitAcesNotCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Ace10SplitBJCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents BJPays75Check As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TiesLost17CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TiesLost18CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TiesLost19CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TiesLost20CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TiesLost21CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents FiveCard21CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SixCard21WinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SevenCard21WinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SevensMixWinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Six78WinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BonusPaysSplitsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WinWith5CardsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SixCard20CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Count21AutoWinCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents P21vsBJPushCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Question1 As System.Windows.Forms.Button
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
    Friend WithEvents CancelTip As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
End Class
