<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class KBD_Default
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KBD_Default))
        Me.EscapeKey = New System.Windows.Forms.Button()
        Me.F1Key = New System.Windows.Forms.Button()
        Me.F2Key = New System.Windows.Forms.Button()
        Me.F3Key = New System.Windows.Forms.Button()
        Me.F4Key = New System.Windows.Forms.Button()
        Me.F5Key = New System.Windows.Forms.Button()
        Me.F6Key = New System.Windows.Forms.Button()
        Me.F7Key = New System.Windows.Forms.Button()
        Me.F8Key = New System.Windows.Forms.Button()
        Me.F9Key = New System.Windows.Forms.Button()
        Me.F10Key = New System.Windows.Forms.Button()
        Me.F11Key = New System.Windows.Forms.Button()
        Me.F12Key = New System.Windows.Forms.Button()
        Me.BackquoteKey = New System.Windows.Forms.Button()
        Me.TabKey = New System.Windows.Forms.Button()
        Me.Digit2Key = New System.Windows.Forms.Button()
        Me.Digit3Key = New System.Windows.Forms.Button()
        Me.Digit4Key = New System.Windows.Forms.Button()
        Me.Digit5Key = New System.Windows.Forms.Button()
        Me.Digit6Key = New System.Windows.Forms.Button()
        Me.Digit7Key = New System.Windows.Forms.Button()
        Me.Digit8Key = New System.Windows.Forms.Button()
        Me.Digit9Key = New System.Windows.Forms.Button()
        Me.Digit0Key = New System.Windows.Forms.Button()
        Me.MinusKey = New System.Windows.Forms.Button()
        Me.EqualsKey = New System.Windows.Forms.Button()
        Me.BackspaceKey = New System.Windows.Forms.Button()
        Me.Digit1Key = New System.Windows.Forms.Button()
        Me.LeftShiftKey = New System.Windows.Forms.Button()
        Me.LeftControlKey = New System.Windows.Forms.Button()
        Me.QKey = New System.Windows.Forms.Button()
        Me.WKey = New System.Windows.Forms.Button()
        Me.EKey = New System.Windows.Forms.Button()
        Me.RKey = New System.Windows.Forms.Button()
        Me.TKey = New System.Windows.Forms.Button()
        Me.YKey = New System.Windows.Forms.Button()
        Me.UKey = New System.Windows.Forms.Button()
        Me.IKey = New System.Windows.Forms.Button()
        Me.OKey = New System.Windows.Forms.Button()
        Me.PKey = New System.Windows.Forms.Button()
        Me.LeftBracketKey = New System.Windows.Forms.Button()
        Me.RightBracketKey = New System.Windows.Forms.Button()
        Me.BackslashKey = New System.Windows.Forms.Button()
        Me.CapsLockKey = New System.Windows.Forms.Button()
        Me.AKey = New System.Windows.Forms.Button()
        Me.SKey = New System.Windows.Forms.Button()
        Me.DKey = New System.Windows.Forms.Button()
        Me.FKey = New System.Windows.Forms.Button()
        Me.GKey = New System.Windows.Forms.Button()
        Me.HKey = New System.Windows.Forms.Button()
        Me.JKey = New System.Windows.Forms.Button()
        Me.KKey = New System.Windows.Forms.Button()
        Me.LKey = New System.Windows.Forms.Button()
        Me.SemicolonKey = New System.Windows.Forms.Button()
        Me.QuoteKey = New System.Windows.Forms.Button()
        Me.EnterKey = New System.Windows.Forms.Button()
        Me.ZKey = New System.Windows.Forms.Button()
        Me.XKey = New System.Windows.Forms.Button()
        Me.CKey = New System.Windows.Forms.Button()
        Me.VKey = New System.Windows.Forms.Button()
        Me.BKey = New System.Windows.Forms.Button()
        Me.NKey = New System.Windows.Forms.Button()
        Me.MKey = New System.Windows.Forms.Button()
        Me.CommaKey = New System.Windows.Forms.Button()
        Me.PeriodKey = New System.Windows.Forms.Button()
        Me.SlashKey = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.RightShiftKey = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.WinKey = New System.Windows.Forms.Button()
        Me.LeftAltKey = New System.Windows.Forms.Button()
        Me.ArrowLeftKey = New System.Windows.Forms.Button()
        Me.ArrowUpKey = New System.Windows.Forms.Button()
        Me.ArrowRightKey = New System.Windows.Forms.Button()
        Me.RightControlKey = New System.Windows.Forms.Button()
        Me.RightAltKey = New System.Windows.Forms.Button()
        Me.ArrowDownKey = New System.Windows.Forms.Button()
        Me.SpaceKey = New System.Windows.Forms.Button()
        Me.PrintScreenKey = New System.Windows.Forms.Button()
        Me.DeleteKey = New System.Windows.Forms.Button()
        Me.NumLockKey = New System.Windows.Forms.Button()
        Me.NumpadDivideKey = New System.Windows.Forms.Button()
        Me.NumpadMultiplyKey = New System.Windows.Forms.Button()
        Me.NumpadSubtractKey = New System.Windows.Forms.Button()
        Me.Numpad7Key = New System.Windows.Forms.Button()
        Me.Numpad8Key = New System.Windows.Forms.Button()
        Me.Numpad9Key = New System.Windows.Forms.Button()
        Me.NumpadAddKey = New System.Windows.Forms.Button()
        Me.Numpad4Key = New System.Windows.Forms.Button()
        Me.Numpad5Key = New System.Windows.Forms.Button()
        Me.Numpad6Key = New System.Windows.Forms.Button()
        Me.Numpad1Key = New System.Windows.Forms.Button()
        Me.Numpad2Key = New System.Windows.Forms.Button()
        Me.Numpad3Key = New System.Windows.Forms.Button()
        Me.NumpadEnterKey = New System.Windows.Forms.Button()
        Me.Numpad0Key = New System.Windows.Forms.Button()
        Me.NumpadDecimalKey = New System.Windows.Forms.Button()
        Me.HomeKey = New System.Windows.Forms.Button()
        Me.EndKey = New System.Windows.Forms.Button()
        Me.PageUpKey = New System.Windows.Forms.Button()
        Me.PageDownKey = New System.Windows.Forms.Button()
        Me.MiscKey = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KC_lable = New System.Windows.Forms.Label()
        Me.PauseKey = New System.Windows.Forms.Button()
        Me.ClearKey = New System.Windows.Forms.Button()
        Me.PrintKey = New System.Windows.Forms.Button()
        Me.SelectKey = New System.Windows.Forms.Button()
        Me.ScrollLockKey = New System.Windows.Forms.Button()
        Me.InsertKey = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EscapeKey
        '
        Me.EscapeKey.Location = New System.Drawing.Point(12, 12)
        Me.EscapeKey.Name = "KBD_27"
        Me.EscapeKey.Size = New System.Drawing.Size(42, 34)
        Me.EscapeKey.TabIndex = 0
        Me.EscapeKey.Text = "ESC"
        Me.EscapeKey.UseVisualStyleBackColor = True
        '
        'F1Key
        '
        Me.F1Key.Location = New System.Drawing.Point(60, 12)
        Me.F1Key.Name = "KBD_112"
        Me.F1Key.Size = New System.Drawing.Size(62, 34)
        Me.F1Key.TabIndex = 0
        Me.F1Key.Text = "F1"
        Me.F1Key.UseVisualStyleBackColor = True
        '
        'F2Key
        '
        Me.F2Key.Location = New System.Drawing.Point(128, 12)
        Me.F2Key.Name = "KBD_113"
        Me.F2Key.Size = New System.Drawing.Size(62, 34)
        Me.F2Key.TabIndex = 0
        Me.F2Key.Text = "F2"
        Me.F2Key.UseVisualStyleBackColor = True
        '
        'F3Key
        '
        Me.F3Key.Location = New System.Drawing.Point(196, 12)
        Me.F3Key.Name = "KBD_114"
        Me.F3Key.Size = New System.Drawing.Size(62, 34)
        Me.F3Key.TabIndex = 0
        Me.F3Key.Text = "F3"
        Me.F3Key.UseVisualStyleBackColor = True
        '
        'F4Key
        '
        Me.F4Key.Location = New System.Drawing.Point(264, 12)
        Me.F4Key.Name = "KBD_115"
        Me.F4Key.Size = New System.Drawing.Size(62, 34)
        Me.F4Key.TabIndex = 0
        Me.F4Key.Text = "F4"
        Me.F4Key.UseVisualStyleBackColor = True
        '
        'F5Key
        '
        Me.F5Key.Location = New System.Drawing.Point(332, 12)
        Me.F5Key.Name = "KBD_116"
        Me.F5Key.Size = New System.Drawing.Size(62, 34)
        Me.F5Key.TabIndex = 0
        Me.F5Key.Text = "F5"
        Me.F5Key.UseVisualStyleBackColor = True
        '
        'F6Key
        '
        Me.F6Key.Location = New System.Drawing.Point(400, 12)
        Me.F6Key.Name = "KBD_117"
        Me.F6Key.Size = New System.Drawing.Size(62, 34)
        Me.F6Key.TabIndex = 0
        Me.F6Key.Text = "F6"
        Me.F6Key.UseVisualStyleBackColor = True
        '
        'F7Key
        '
        Me.F7Key.Location = New System.Drawing.Point(468, 12)
        Me.F7Key.Name = "KBD_118"
        Me.F7Key.Size = New System.Drawing.Size(62, 34)
        Me.F7Key.TabIndex = 0
        Me.F7Key.Text = "F7"
        Me.F7Key.UseVisualStyleBackColor = True
        '
        'F8Key
        '
        Me.F8Key.Location = New System.Drawing.Point(536, 12)
        Me.F8Key.Name = "KBD_119"
        Me.F8Key.Size = New System.Drawing.Size(62, 34)
        Me.F8Key.TabIndex = 0
        Me.F8Key.Text = "F8"
        Me.F8Key.UseVisualStyleBackColor = True
        '
        'F9Key
        '
        Me.F9Key.Location = New System.Drawing.Point(604, 12)
        Me.F9Key.Name = "KBD_120"
        Me.F9Key.Size = New System.Drawing.Size(62, 34)
        Me.F9Key.TabIndex = 0
        Me.F9Key.Text = "F9"
        Me.F9Key.UseVisualStyleBackColor = True
        '
        'F10Key
        '
        Me.F10Key.Location = New System.Drawing.Point(672, 12)
        Me.F10Key.Name = "KBD_121"
        Me.F10Key.Size = New System.Drawing.Size(62, 34)
        Me.F10Key.TabIndex = 0
        Me.F10Key.Text = "F10"
        Me.F10Key.UseVisualStyleBackColor = True
        '
        'F11Key
        '
        Me.F11Key.Location = New System.Drawing.Point(742, 12)
        Me.F11Key.Name = "KBD_122"
        Me.F11Key.Size = New System.Drawing.Size(62, 34)
        Me.F11Key.TabIndex = 0
        Me.F11Key.Text = "F11"
        Me.F11Key.UseVisualStyleBackColor = True
        '
        'F12Key
        '
        Me.F12Key.Location = New System.Drawing.Point(810, 12)
        Me.F12Key.Name = "KBD_123"
        Me.F12Key.Size = New System.Drawing.Size(62, 34)
        Me.F12Key.TabIndex = 0
        Me.F12Key.Text = "F12"
        Me.F12Key.UseVisualStyleBackColor = True
        '
        'BackquoteKey
        '
        Me.BackquoteKey.Location = New System.Drawing.Point(12, 52)
        Me.BackquoteKey.Name = "KBD_192"
        Me.BackquoteKey.Size = New System.Drawing.Size(53, 58)
        Me.BackquoteKey.TabIndex = 0
        Me.BackquoteKey.Text = "`"
        Me.BackquoteKey.UseVisualStyleBackColor = True
        '
        'TabKey
        '
        Me.TabKey.Location = New System.Drawing.Point(12, 116)
        Me.TabKey.Name = "KBD_9"
        Me.TabKey.Size = New System.Drawing.Size(89, 58)
        Me.TabKey.TabIndex = 0
        Me.TabKey.Text = "TAB"
        Me.TabKey.UseVisualStyleBackColor = True
        '
        'Digit2Key
        '
        Me.Digit2Key.Location = New System.Drawing.Point(142, 52)
        Me.Digit2Key.Name = "KBD_50"
        Me.Digit2Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit2Key.TabIndex = 0
        Me.Digit2Key.Text = "2"
        Me.Digit2Key.UseVisualStyleBackColor = True
        '
        'Digit3Key
        '
        Me.Digit3Key.Location = New System.Drawing.Point(213, 52)
        Me.Digit3Key.Name = "KBD_51"
        Me.Digit3Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit3Key.TabIndex = 0
        Me.Digit3Key.Text = "3"
        Me.Digit3Key.UseVisualStyleBackColor = True
        '
        'Digit4Key
        '
        Me.Digit4Key.Location = New System.Drawing.Point(284, 52)
        Me.Digit4Key.Name = "KBD_52"
        Me.Digit4Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit4Key.TabIndex = 0
        Me.Digit4Key.Text = "4"
        Me.Digit4Key.UseVisualStyleBackColor = True
        '
        'Digit5Key
        '
        Me.Digit5Key.Location = New System.Drawing.Point(355, 52)
        Me.Digit5Key.Name = "KBD_53"
        Me.Digit5Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit5Key.TabIndex = 0
        Me.Digit5Key.Text = "5"
        Me.Digit5Key.UseVisualStyleBackColor = True
        '
        'Digit6Key
        '
        Me.Digit6Key.Location = New System.Drawing.Point(426, 52)
        Me.Digit6Key.Name = "KBD_54"
        Me.Digit6Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit6Key.TabIndex = 0
        Me.Digit6Key.Text = "6"
        Me.Digit6Key.UseVisualStyleBackColor = True
        '
        'Digit7Key
        '
        Me.Digit7Key.Location = New System.Drawing.Point(497, 52)
        Me.Digit7Key.Name = "KBD_55"
        Me.Digit7Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit7Key.TabIndex = 0
        Me.Digit7Key.Text = "7"
        Me.Digit7Key.UseVisualStyleBackColor = True
        '
        'Digit8Key
        '
        Me.Digit8Key.Location = New System.Drawing.Point(568, 52)
        Me.Digit8Key.Name = "KBD_56"
        Me.Digit8Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit8Key.TabIndex = 0
        Me.Digit8Key.Text = "8"
        Me.Digit8Key.UseVisualStyleBackColor = True
        '
        'Digit9Key
        '
        Me.Digit9Key.Location = New System.Drawing.Point(639, 52)
        Me.Digit9Key.Name = "KBD_57"
        Me.Digit9Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit9Key.TabIndex = 0
        Me.Digit9Key.Text = "9"
        Me.Digit9Key.UseVisualStyleBackColor = True
        '
        'Digit0Key
        '
        Me.Digit0Key.Location = New System.Drawing.Point(710, 52)
        Me.Digit0Key.Name = "KBD_48"
        Me.Digit0Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit0Key.TabIndex = 0
        Me.Digit0Key.Text = "0"
        Me.Digit0Key.UseVisualStyleBackColor = True
        '
        'MinusKey
        '
        Me.MinusKey.Location = New System.Drawing.Point(781, 52)
        Me.MinusKey.Name = "KBD_189"
        Me.MinusKey.Size = New System.Drawing.Size(65, 58)
        Me.MinusKey.TabIndex = 0
        Me.MinusKey.Text = "-"
        Me.MinusKey.UseVisualStyleBackColor = True
        '
        'EqualsKey
        '
        Me.EqualsKey.Location = New System.Drawing.Point(852, 52)
        Me.EqualsKey.Name = "KBD_187"
        Me.EqualsKey.Size = New System.Drawing.Size(65, 58)
        Me.EqualsKey.TabIndex = 0
        Me.EqualsKey.Text = "="
        Me.EqualsKey.UseVisualStyleBackColor = True
        '
        'BackspaceKey
        '
        Me.BackspaceKey.Location = New System.Drawing.Point(923, 52)
        Me.BackspaceKey.Name = "kbd_8"
        Me.BackspaceKey.Size = New System.Drawing.Size(127, 58)
        Me.BackspaceKey.TabIndex = 0
        Me.BackspaceKey.Text = "BackSpace"
        Me.BackspaceKey.UseVisualStyleBackColor = True
        '
        'Digit1Key
        '
        Me.Digit1Key.Location = New System.Drawing.Point(71, 52)
        Me.Digit1Key.Name = "KBD_49"
        Me.Digit1Key.Size = New System.Drawing.Size(65, 58)
        Me.Digit1Key.TabIndex = 0
        Me.Digit1Key.Text = "1"
        Me.Digit1Key.UseVisualStyleBackColor = True
        '
        'LeftShiftKey
        '
        Me.LeftShiftKey.Location = New System.Drawing.Point(12, 244)
        Me.LeftShiftKey.Name = "KBD_16_L"
        Me.LeftShiftKey.Size = New System.Drawing.Size(131, 58)
        Me.LeftShiftKey.TabIndex = 0
        Me.LeftShiftKey.Text = "Left Shift"
        Me.LeftShiftKey.UseVisualStyleBackColor = True
        '
        'LeftControlKey
        '
        Me.LeftControlKey.Location = New System.Drawing.Point(12, 308)
        Me.LeftControlKey.Name = "KBD_17_L"
        Me.LeftControlKey.Size = New System.Drawing.Size(65, 58)
        Me.LeftControlKey.TabIndex = 0
        Me.LeftControlKey.Text = "CTRL"
        Me.LeftControlKey.UseVisualStyleBackColor = True
        '
        'QKey
        '
        Me.QKey.Location = New System.Drawing.Point(107, 116)
        Me.QKey.Name = "KBD_81"
        Me.QKey.Size = New System.Drawing.Size(65, 58)
        Me.QKey.TabIndex = 0
        Me.QKey.Text = "Q"
        Me.QKey.UseVisualStyleBackColor = True
        '
        'WKey
        '
        Me.WKey.Location = New System.Drawing.Point(178, 116)
        Me.WKey.Name = "KBD_87"
        Me.WKey.Size = New System.Drawing.Size(65, 58)
        Me.WKey.TabIndex = 0
        Me.WKey.Text = "W"
        Me.WKey.UseVisualStyleBackColor = True
        '
        'EKey
        '
        Me.EKey.Location = New System.Drawing.Point(249, 116)
        Me.EKey.Name = "KBD_69"
        Me.EKey.Size = New System.Drawing.Size(65, 58)
        Me.EKey.TabIndex = 0
        Me.EKey.Text = "E"
        Me.EKey.UseVisualStyleBackColor = True
        '
        'RKey
        '
        Me.RKey.Location = New System.Drawing.Point(320, 116)
        Me.RKey.Name = "KBD_82"
        Me.RKey.Size = New System.Drawing.Size(65, 58)
        Me.RKey.TabIndex = 0
        Me.RKey.Text = "R"
        Me.RKey.UseVisualStyleBackColor = True
        '
        'TKey
        '
        Me.TKey.Location = New System.Drawing.Point(391, 116)
        Me.TKey.Name = "KBD_84"
        Me.TKey.Size = New System.Drawing.Size(65, 58)
        Me.TKey.TabIndex = 0
        Me.TKey.Text = "T"
        Me.TKey.UseVisualStyleBackColor = True
        '
        'YKey
        '
        Me.YKey.Location = New System.Drawing.Point(462, 116)
        Me.YKey.Name = "KBD_89"
        Me.YKey.Size = New System.Drawing.Size(65, 58)
        Me.YKey.TabIndex = 0
        Me.YKey.Text = "Y"
        Me.YKey.UseVisualStyleBackColor = True
        '
        'UKey
        '
        Me.UKey.Location = New System.Drawing.Point(533, 116)
        Me.UKey.Name = "KBD_85"
        Me.UKey.Size = New System.Drawing.Size(65, 58)
        Me.UKey.TabIndex = 0
        Me.UKey.Text = "U"
        Me.UKey.UseVisualStyleBackColor = True
        '
        'IKey
        '
        Me.IKey.Location = New System.Drawing.Point(604, 116)
        Me.IKey.Name = "KBD_73"
        Me.IKey.Size = New System.Drawing.Size(65, 58)
        Me.IKey.TabIndex = 0
        Me.IKey.Text = "I"
        Me.IKey.UseVisualStyleBackColor = True
        '
        'OKey
        '
        Me.OKey.Location = New System.Drawing.Point(675, 116)
        Me.OKey.Name = "KBD_79"
        Me.OKey.Size = New System.Drawing.Size(65, 58)
        Me.OKey.TabIndex = 0
        Me.OKey.Text = "O"
        Me.OKey.UseVisualStyleBackColor = True
        '
        'PKey
        '
        Me.PKey.Location = New System.Drawing.Point(746, 116)
        Me.PKey.Name = "KBD_80"
        Me.PKey.Size = New System.Drawing.Size(65, 58)
        Me.PKey.TabIndex = 0
        Me.PKey.Text = "P"
        Me.PKey.UseVisualStyleBackColor = True
        '
        'LeftBracketKey
        '
        Me.LeftBracketKey.Location = New System.Drawing.Point(817, 116)
        Me.LeftBracketKey.Name = "KBD_219"
        Me.LeftBracketKey.Size = New System.Drawing.Size(65, 58)
        Me.LeftBracketKey.TabIndex = 0
        Me.LeftBracketKey.Text = "["
        Me.LeftBracketKey.UseVisualStyleBackColor = True
        '
        'RightBracketKey
        '
        Me.RightBracketKey.Location = New System.Drawing.Point(888, 116)
        Me.RightBracketKey.Name = "KBD_221"
        Me.RightBracketKey.Size = New System.Drawing.Size(65, 58)
        Me.RightBracketKey.TabIndex = 0
        Me.RightBracketKey.Text = "]"
        Me.RightBracketKey.UseVisualStyleBackColor = True
        '
        'BackslashKey
        '
        Me.BackslashKey.Location = New System.Drawing.Point(959, 116)
        Me.BackslashKey.Name = "KBD_220"
        Me.BackslashKey.Size = New System.Drawing.Size(91, 58)
        Me.BackslashKey.TabIndex = 0
        Me.BackslashKey.Text = "\"
        Me.BackslashKey.UseVisualStyleBackColor = True
        '
        'CapsLockKey
        '
        Me.CapsLockKey.Location = New System.Drawing.Point(12, 180)
        Me.CapsLockKey.Name = "KBD_20"
        Me.CapsLockKey.Size = New System.Drawing.Size(101, 58)
        Me.CapsLockKey.TabIndex = 0
        Me.CapsLockKey.Text = "CAPS"
        Me.CapsLockKey.UseVisualStyleBackColor = True
        '
        'AKey
        '
        Me.AKey.Location = New System.Drawing.Point(119, 180)
        Me.AKey.Name = "KBD_65"
        Me.AKey.Size = New System.Drawing.Size(65, 58)
        Me.AKey.TabIndex = 0
        Me.AKey.Text = "A"
        Me.AKey.UseVisualStyleBackColor = True
        '
        'SKey
        '
        Me.SKey.Location = New System.Drawing.Point(190, 180)
        Me.SKey.Name = "KBD_83"
        Me.SKey.Size = New System.Drawing.Size(65, 58)
        Me.SKey.TabIndex = 0
        Me.SKey.Text = "S"
        Me.SKey.UseVisualStyleBackColor = True
        '
        'DKey
        '
        Me.DKey.Location = New System.Drawing.Point(261, 180)
        Me.DKey.Name = "KBD_68"
        Me.DKey.Size = New System.Drawing.Size(65, 58)
        Me.DKey.TabIndex = 0
        Me.DKey.Text = "D"
        Me.DKey.UseVisualStyleBackColor = True
        '
        'FKey
        '
        Me.FKey.Location = New System.Drawing.Point(332, 180)
        Me.FKey.Name = "KBD_70"
        Me.FKey.Size = New System.Drawing.Size(65, 58)
        Me.FKey.TabIndex = 0
        Me.FKey.Text = "F"
        Me.FKey.UseVisualStyleBackColor = True
        '
        'GKey
        '
        Me.GKey.Location = New System.Drawing.Point(403, 180)
        Me.GKey.Name = "KBD_71"
        Me.GKey.Size = New System.Drawing.Size(65, 58)
        Me.GKey.TabIndex = 0
        Me.GKey.Text = "G"
        Me.GKey.UseVisualStyleBackColor = True
        '
        'HKey
        '
        Me.HKey.Location = New System.Drawing.Point(474, 180)
        Me.HKey.Name = "KBD_72"
        Me.HKey.Size = New System.Drawing.Size(65, 58)
        Me.HKey.TabIndex = 0
        Me.HKey.Text = "H"
        Me.HKey.UseVisualStyleBackColor = True
        '
        'JKey
        '
        Me.JKey.Location = New System.Drawing.Point(545, 180)
        Me.JKey.Name = "KBD_74"
        Me.JKey.Size = New System.Drawing.Size(65, 58)
        Me.JKey.TabIndex = 0
        Me.JKey.Text = "J"
        Me.JKey.UseVisualStyleBackColor = True
        '
        'KKey
        '
        Me.KKey.Location = New System.Drawing.Point(616, 180)
        Me.KKey.Name = "KBD_75"
        Me.KKey.Size = New System.Drawing.Size(65, 58)
        Me.KKey.TabIndex = 0
        Me.KKey.Text = "K"
        Me.KKey.UseVisualStyleBackColor = True
        '
        'LKey
        '
        Me.LKey.Location = New System.Drawing.Point(687, 180)
        Me.LKey.Name = "KBD_76"
        Me.LKey.Size = New System.Drawing.Size(65, 58)
        Me.LKey.TabIndex = 0
        Me.LKey.Text = "L"
        Me.LKey.UseVisualStyleBackColor = True
        '
        'SemicolonKey
        '
        Me.SemicolonKey.Location = New System.Drawing.Point(758, 180)
        Me.SemicolonKey.Name = "KBD_186"
        Me.SemicolonKey.Size = New System.Drawing.Size(65, 58)
        Me.SemicolonKey.TabIndex = 0
        Me.SemicolonKey.Text = ";"
        Me.SemicolonKey.UseVisualStyleBackColor = True
        '
        'QuoteKey
        '
        Me.QuoteKey.Location = New System.Drawing.Point(829, 180)
        Me.QuoteKey.Name = "KBD_222"
        Me.QuoteKey.Size = New System.Drawing.Size(65, 58)
        Me.QuoteKey.TabIndex = 0
        Me.QuoteKey.Text = "'"
        Me.QuoteKey.UseVisualStyleBackColor = True
        '
        'EnterKey
        '
        Me.EnterKey.Location = New System.Drawing.Point(900, 180)
        Me.EnterKey.Name = "KBD_13"
        Me.EnterKey.Size = New System.Drawing.Size(150, 58)
        Me.EnterKey.TabIndex = 0
        Me.EnterKey.Text = "ENTER"
        Me.EnterKey.UseVisualStyleBackColor = True
        '
        'ZKey
        '
        Me.ZKey.Location = New System.Drawing.Point(149, 244)
        Me.ZKey.Name = "KBD_90"
        Me.ZKey.Size = New System.Drawing.Size(65, 58)
        Me.ZKey.TabIndex = 0
        Me.ZKey.Text = "Z"
        Me.ZKey.UseVisualStyleBackColor = True
        '
        'XKey
        '
        Me.XKey.Location = New System.Drawing.Point(220, 244)
        Me.XKey.Name = "KBD_88"
        Me.XKey.Size = New System.Drawing.Size(65, 58)
        Me.XKey.TabIndex = 0
        Me.XKey.Text = "X"
        Me.XKey.UseVisualStyleBackColor = True
        '
        'CKey
        '
        Me.CKey.Location = New System.Drawing.Point(291, 244)
        Me.CKey.Name = "KBD_67"
        Me.CKey.Size = New System.Drawing.Size(65, 58)
        Me.CKey.TabIndex = 0
        Me.CKey.Text = "C"
        Me.CKey.UseVisualStyleBackColor = True
        '
        'VKey
        '
        Me.VKey.Location = New System.Drawing.Point(362, 244)
        Me.VKey.Name = "KBD_86"
        Me.VKey.Size = New System.Drawing.Size(65, 58)
        Me.VKey.TabIndex = 0
        Me.VKey.Text = "V"
        Me.VKey.UseVisualStyleBackColor = True
        '
        'BKey
        '
        Me.BKey.Location = New System.Drawing.Point(433, 244)
        Me.BKey.Name = "KBD_66"
        Me.BKey.Size = New System.Drawing.Size(65, 58)
        Me.BKey.TabIndex = 0
        Me.BKey.Text = "B"
        Me.BKey.UseVisualStyleBackColor = True
        '
        'NKey
        '
        Me.NKey.Location = New System.Drawing.Point(504, 244)
        Me.NKey.Name = "KBD_78"
        Me.NKey.Size = New System.Drawing.Size(65, 58)
        Me.NKey.TabIndex = 0
        Me.NKey.Text = "N"
        Me.NKey.UseVisualStyleBackColor = True
        '
        'MKey
        '
        Me.MKey.Location = New System.Drawing.Point(575, 244)
        Me.MKey.Name = "KBD_77"
        Me.MKey.Size = New System.Drawing.Size(65, 58)
        Me.MKey.TabIndex = 0
        Me.MKey.Text = "M"
        Me.MKey.UseVisualStyleBackColor = True
        '
        'CommaKey
        '
        Me.CommaKey.Location = New System.Drawing.Point(646, 244)
        Me.CommaKey.Name = "KBD_188"
        Me.CommaKey.Size = New System.Drawing.Size(65, 58)
        Me.CommaKey.TabIndex = 0
        Me.CommaKey.Text = ","
        Me.CommaKey.UseVisualStyleBackColor = True
        '
        'PeriodKey
        '
        Me.PeriodKey.Location = New System.Drawing.Point(717, 244)
        Me.PeriodKey.Name = "KBD_190"
        Me.PeriodKey.Size = New System.Drawing.Size(65, 58)
        Me.PeriodKey.TabIndex = 0
        Me.PeriodKey.Text = "."
        Me.PeriodKey.UseVisualStyleBackColor = True
        '
        'SlashKey
        '
        Me.SlashKey.Location = New System.Drawing.Point(788, 244)
        Me.SlashKey.Name = "KBD_191"
        Me.SlashKey.Size = New System.Drawing.Size(65, 58)
        Me.SlashKey.TabIndex = 0
        Me.SlashKey.Text = "/"
        Me.SlashKey.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(859, 244)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(65, 58)
        Me.Button67.TabIndex = 0
        Me.Button67.Text = "1"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'RightShiftKey
        '
        Me.RightShiftKey.Location = New System.Drawing.Point(859, 244)
        Me.RightShiftKey.Name = "KBD_16_R"
        Me.RightShiftKey.Size = New System.Drawing.Size(191, 58)
        Me.RightShiftKey.TabIndex = 0
        Me.RightShiftKey.Text = "Right Shift"
        Me.RightShiftKey.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(83, 308)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(65, 58)
        Me.Button69.TabIndex = 0
        Me.Button69.Text = "fn"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'WinKey
        '
        Me.WinKey.Location = New System.Drawing.Point(154, 308)
        Me.WinKey.Name = "KBD_91"
        Me.WinKey.Size = New System.Drawing.Size(65, 58)
        Me.WinKey.TabIndex = 0
        Me.WinKey.Text = "WIN"
        Me.WinKey.UseVisualStyleBackColor = True
        '
        'LeftAltKey
        '
        Me.LeftAltKey.Location = New System.Drawing.Point(225, 308)
        Me.LeftAltKey.Name = "KBD_18_L"
        Me.LeftAltKey.Size = New System.Drawing.Size(65, 58)
        Me.LeftAltKey.TabIndex = 0
        Me.LeftAltKey.Text = "ALT"
        Me.LeftAltKey.UseVisualStyleBackColor = True
        '
        'ArrowLeftKey
        '
        Me.ArrowLeftKey.Location = New System.Drawing.Point(985, 308)
        Me.ArrowLeftKey.Name = "KBD_39"
        Me.ArrowLeftKey.Size = New System.Drawing.Size(65, 58)
        Me.ArrowLeftKey.TabIndex = 0
        Me.ArrowLeftKey.Text = "RIGHT"
        Me.ArrowLeftKey.UseVisualStyleBackColor = True
        '
        'ArrowUpKey
        '
        Me.ArrowUpKey.Location = New System.Drawing.Point(914, 308)
        Me.ArrowUpKey.Name = "KBD_38"
        Me.ArrowUpKey.Size = New System.Drawing.Size(65, 25)
        Me.ArrowUpKey.TabIndex = 0
        Me.ArrowUpKey.Text = "UP"
        Me.ArrowUpKey.UseVisualStyleBackColor = True
        '
        'ArrowRightKey
        '
        Me.ArrowRightKey.Location = New System.Drawing.Point(842, 308)
        Me.ArrowRightKey.Name = "KBD_37"
        Me.ArrowRightKey.Size = New System.Drawing.Size(65, 58)
        Me.ArrowRightKey.TabIndex = 0
        Me.ArrowRightKey.Text = "LEFT"
        Me.ArrowRightKey.UseVisualStyleBackColor = True
        '
        'RightControlKey
        '
        Me.RightControlKey.Location = New System.Drawing.Point(772, 308)
        Me.RightControlKey.Name = "KBD_17_R"
        Me.RightControlKey.Size = New System.Drawing.Size(65, 58)
        Me.RightControlKey.TabIndex = 0
        Me.RightControlKey.Text = "CTRL"
        Me.RightControlKey.UseVisualStyleBackColor = True
        '
        'RightAltKey
        '
        Me.RightAltKey.Location = New System.Drawing.Point(701, 308)
        Me.RightAltKey.Name = "KBD_18_R"
        Me.RightAltKey.Size = New System.Drawing.Size(65, 58)
        Me.RightAltKey.TabIndex = 0
        Me.RightAltKey.Text = "ALT"
        Me.RightAltKey.UseVisualStyleBackColor = True
        '
        'ArrowDownKey
        '
        Me.ArrowDownKey.Location = New System.Drawing.Point(914, 339)
        Me.ArrowDownKey.Name = "KBD_40"
        Me.ArrowDownKey.Size = New System.Drawing.Size(65, 25)
        Me.ArrowDownKey.TabIndex = 0
        Me.ArrowDownKey.Text = "DOWN"
        Me.ArrowDownKey.UseVisualStyleBackColor = True
        '
        'SpaceKey
        '
        Me.SpaceKey.Location = New System.Drawing.Point(296, 308)
        Me.SpaceKey.Name = "KBD_32"
        Me.SpaceKey.Size = New System.Drawing.Size(399, 58)
        Me.SpaceKey.TabIndex = 0
        Me.SpaceKey.Text = "SPACEBAR"
        Me.SpaceKey.UseVisualStyleBackColor = True
        '
        'PrintScreenKey
        '
        Me.PrintScreenKey.Location = New System.Drawing.Point(878, 12)
        Me.PrintScreenKey.Name = "KBD_44"
        Me.PrintScreenKey.Size = New System.Drawing.Size(75, 34)
        Me.PrintScreenKey.TabIndex = 0
        Me.PrintScreenKey.Text = "PRT SC"
        Me.PrintScreenKey.UseVisualStyleBackColor = True
        '
        'DeleteKey
        '
        Me.DeleteKey.Location = New System.Drawing.Point(959, 12)
        Me.DeleteKey.Name = "KBD_46"
        Me.DeleteKey.Size = New System.Drawing.Size(91, 34)
        Me.DeleteKey.TabIndex = 0
        Me.DeleteKey.Text = "DELETE"
        Me.DeleteKey.UseVisualStyleBackColor = True
        '
        'NumLockKey
        '
        Me.NumLockKey.Location = New System.Drawing.Point(1265, 52)
        Me.NumLockKey.Name = "KBD_144"
        Me.NumLockKey.Size = New System.Drawing.Size(65, 58)
        Me.NumLockKey.TabIndex = 0
        Me.NumLockKey.Text = "NUM LOCK"
        Me.NumLockKey.UseVisualStyleBackColor = True
        '
        'NumpadDivideKey
        '
        Me.NumpadDivideKey.Location = New System.Drawing.Point(1336, 52)
        Me.NumpadDivideKey.Name = "KBD_111"
        Me.NumpadDivideKey.Size = New System.Drawing.Size(65, 58)
        Me.NumpadDivideKey.TabIndex = 0
        Me.NumpadDivideKey.Text = "/"
        Me.NumpadDivideKey.UseVisualStyleBackColor = True
        '
        'NumpadMultiplyKey
        '
        Me.NumpadMultiplyKey.Location = New System.Drawing.Point(1407, 52)
        Me.NumpadMultiplyKey.Name = "KBD_106"
        Me.NumpadMultiplyKey.Size = New System.Drawing.Size(65, 58)
        Me.NumpadMultiplyKey.TabIndex = 0
        Me.NumpadMultiplyKey.Text = "*"
        Me.NumpadMultiplyKey.UseVisualStyleBackColor = True
        '
        'NumpadSubtractKey
        '
        Me.NumpadSubtractKey.Location = New System.Drawing.Point(1478, 52)
        Me.NumpadSubtractKey.Name = "KBD_109"
        Me.NumpadSubtractKey.Size = New System.Drawing.Size(65, 58)
        Me.NumpadSubtractKey.TabIndex = 0
        Me.NumpadSubtractKey.Text = "-"
        Me.NumpadSubtractKey.UseVisualStyleBackColor = True
        '
        'Numpad7Key
        '
        Me.Numpad7Key.Location = New System.Drawing.Point(1265, 116)
        Me.Numpad7Key.Name = "KBD_103"
        Me.Numpad7Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad7Key.TabIndex = 0
        Me.Numpad7Key.Text = "7"
        Me.Numpad7Key.UseVisualStyleBackColor = True
        '
        'Numpad8Key
        '
        Me.Numpad8Key.Location = New System.Drawing.Point(1336, 116)
        Me.Numpad8Key.Name = "KBD_104"
        Me.Numpad8Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad8Key.TabIndex = 0
        Me.Numpad8Key.Text = "8"
        Me.Numpad8Key.UseVisualStyleBackColor = True
        '
        'Numpad9Key
        '
        Me.Numpad9Key.Location = New System.Drawing.Point(1407, 116)
        Me.Numpad9Key.Name = "KBD_105"
        Me.Numpad9Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad9Key.TabIndex = 0
        Me.Numpad9Key.Text = "9"
        Me.Numpad9Key.UseVisualStyleBackColor = True
        '
        'NumpadAddKey
        '
        Me.NumpadAddKey.Location = New System.Drawing.Point(1478, 116)
        Me.NumpadAddKey.Name = "KBD_107"
        Me.NumpadAddKey.Size = New System.Drawing.Size(65, 124)
        Me.NumpadAddKey.TabIndex = 0
        Me.NumpadAddKey.Tag = ""
        Me.NumpadAddKey.Text = "+"
        Me.NumpadAddKey.UseVisualStyleBackColor = True
        '
        'Numpad4Key
        '
        Me.Numpad4Key.Location = New System.Drawing.Point(1265, 180)
        Me.Numpad4Key.Name = "KBD_100"
        Me.Numpad4Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad4Key.TabIndex = 0
        Me.Numpad4Key.Text = "4"
        Me.Numpad4Key.UseVisualStyleBackColor = True
        '
        'Numpad5Key
        '
        Me.Numpad5Key.Location = New System.Drawing.Point(1336, 180)
        Me.Numpad5Key.Name = "KBD_101"
        Me.Numpad5Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad5Key.TabIndex = 0
        Me.Numpad5Key.Text = "5"
        Me.Numpad5Key.UseVisualStyleBackColor = True
        '
        'Numpad6Key
        '
        Me.Numpad6Key.Location = New System.Drawing.Point(1407, 180)
        Me.Numpad6Key.Name = "KBD_102"
        Me.Numpad6Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad6Key.TabIndex = 0
        Me.Numpad6Key.Text = "6"
        Me.Numpad6Key.UseVisualStyleBackColor = True
        '
        'Numpad1Key
        '
        Me.Numpad1Key.Location = New System.Drawing.Point(1265, 244)
        Me.Numpad1Key.Name = "KBD_97"
        Me.Numpad1Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad1Key.TabIndex = 0
        Me.Numpad1Key.Text = "1"
        Me.Numpad1Key.UseVisualStyleBackColor = True
        '
        'Numpad2Key
        '
        Me.Numpad2Key.Location = New System.Drawing.Point(1336, 244)
        Me.Numpad2Key.Name = "KBD_98"
        Me.Numpad2Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad2Key.TabIndex = 0
        Me.Numpad2Key.Text = "2"
        Me.Numpad2Key.UseVisualStyleBackColor = True
        '
        'Numpad3Key
        '
        Me.Numpad3Key.Location = New System.Drawing.Point(1407, 244)
        Me.Numpad3Key.Name = "KBD_99"
        Me.Numpad3Key.Size = New System.Drawing.Size(65, 58)
        Me.Numpad3Key.TabIndex = 0
        Me.Numpad3Key.Text = "3"
        Me.Numpad3Key.UseVisualStyleBackColor = True
        '
        'NumpadEnterKey
        '
        Me.NumpadEnterKey.Location = New System.Drawing.Point(1478, 246)
        Me.NumpadEnterKey.Name = "KBD_108"
        Me.NumpadEnterKey.Size = New System.Drawing.Size(65, 120)
        Me.NumpadEnterKey.TabIndex = 0
        Me.NumpadEnterKey.Text = "ENTER"
        Me.NumpadEnterKey.UseVisualStyleBackColor = True
        '
        'Numpad0Key
        '
        Me.Numpad0Key.Location = New System.Drawing.Point(1265, 308)
        Me.Numpad0Key.Name = "KBD_96"
        Me.Numpad0Key.Size = New System.Drawing.Size(136, 58)
        Me.Numpad0Key.TabIndex = 0
        Me.Numpad0Key.Text = "0"
        Me.Numpad0Key.UseVisualStyleBackColor = True
        '
        'NumpadDecimalKey
        '
        Me.NumpadDecimalKey.Location = New System.Drawing.Point(1407, 308)
        Me.NumpadDecimalKey.Name = "KBD_110"
        Me.NumpadDecimalKey.Size = New System.Drawing.Size(65, 58)
        Me.NumpadDecimalKey.TabIndex = 0
        Me.NumpadDecimalKey.Tag = ""
        Me.NumpadDecimalKey.Text = "."
        Me.NumpadDecimalKey.UseVisualStyleBackColor = True
        '
        'HomeKey
        '
        Me.HomeKey.Location = New System.Drawing.Point(1265, 12)
        Me.HomeKey.Name = "KBD_36"
        Me.HomeKey.Size = New System.Drawing.Size(65, 34)
        Me.HomeKey.TabIndex = 0
        Me.HomeKey.Text = "HOME"
        Me.HomeKey.UseVisualStyleBackColor = True
        '
        'EndKey
        '
        Me.EndKey.Location = New System.Drawing.Point(1336, 12)
        Me.EndKey.Name = "KBD_35"
        Me.EndKey.Size = New System.Drawing.Size(62, 34)
        Me.EndKey.TabIndex = 0
        Me.EndKey.Text = "END"
        Me.EndKey.UseVisualStyleBackColor = True
        '
        'PageUpKey
        '
        Me.PageUpKey.Location = New System.Drawing.Point(1407, 12)
        Me.PageUpKey.Name = "KBD_33"
        Me.PageUpKey.Size = New System.Drawing.Size(62, 34)
        Me.PageUpKey.TabIndex = 0
        Me.PageUpKey.Text = "PG UP"
        Me.PageUpKey.UseVisualStyleBackColor = True
        '
        'PageDownKey
        '
        Me.PageDownKey.Location = New System.Drawing.Point(1475, 12)
        Me.PageDownKey.Name = "KBD_34"
        Me.PageDownKey.Size = New System.Drawing.Size(62, 34)
        Me.PageDownKey.TabIndex = 0
        Me.PageDownKey.Text = "PG DN"
        Me.PageDownKey.UseVisualStyleBackColor = True
        '
        'MiscKey
        '
        Me.MiscKey.Location = New System.Drawing.Point(21, 296)
        Me.MiscKey.Name = "MiscKey"
        Me.MiscKey.Size = New System.Drawing.Size(158, 56)
        Me.MiscKey.TabIndex = 1
        Me.MiscKey.Text = "Misc Key Here"
        Me.MiscKey.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KC_lable)
        Me.GroupBox1.Controls.Add(Me.MiscKey)
        Me.GroupBox1.Controls.Add(Me.PauseKey)
        Me.GroupBox1.Controls.Add(Me.ClearKey)
        Me.GroupBox1.Controls.Add(Me.PrintKey)
        Me.GroupBox1.Controls.Add(Me.SelectKey)
        Me.GroupBox1.Controls.Add(Me.ScrollLockKey)
        Me.GroupBox1.Controls.Add(Me.InsertKey)
        Me.GroupBox1.Location = New System.Drawing.Point(1057, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 358)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Optional Key Test Area"
        '
        'KC_lable
        '
        Me.KC_lable.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KC_lable.Location = New System.Drawing.Point(21, 232)
        Me.KC_lable.Name = "KC_lable"
        Me.KC_lable.Size = New System.Drawing.Size(158, 58)
        Me.KC_lable.TabIndex = 2
        Me.KC_lable.Text = "Key Code"
        Me.KC_lable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PauseKey
        '
        Me.PauseKey.Location = New System.Drawing.Point(115, 19)
        Me.PauseKey.Name = "KBD_19"
        Me.PauseKey.Size = New System.Drawing.Size(79, 34)
        Me.PauseKey.TabIndex = 0
        Me.PauseKey.Text = "Pause"
        Me.PauseKey.UseVisualStyleBackColor = True
        '
        'ClearKey
        '
        Me.ClearKey.Location = New System.Drawing.Point(107, 59)
        Me.ClearKey.Name = "KBD_12"
        Me.ClearKey.Size = New System.Drawing.Size(87, 34)
        Me.ClearKey.TabIndex = 0
        Me.ClearKey.Text = "CLEAR"
        Me.ClearKey.UseVisualStyleBackColor = True
        '
        'PrintKey
        '
        Me.PrintKey.Location = New System.Drawing.Point(107, 99)
        Me.PrintKey.Name = "KBD_42"
        Me.PrintKey.Size = New System.Drawing.Size(87, 34)
        Me.PrintKey.TabIndex = 0
        Me.PrintKey.Text = "PRINT"
        Me.PrintKey.UseVisualStyleBackColor = True
        '
        'SelectKey
        '
        Me.SelectKey.Location = New System.Drawing.Point(6, 99)
        Me.SelectKey.Name = "KBD_41"
        Me.SelectKey.Size = New System.Drawing.Size(87, 34)
        Me.SelectKey.TabIndex = 0
        Me.SelectKey.Text = "SELECT"
        Me.SelectKey.UseVisualStyleBackColor = True
        '
        'ScrollLockKey
        '
        Me.ScrollLockKey.Location = New System.Drawing.Point(6, 59)
        Me.ScrollLockKey.Name = "KBD_145"
        Me.ScrollLockKey.Size = New System.Drawing.Size(87, 34)
        Me.ScrollLockKey.TabIndex = 0
        Me.ScrollLockKey.Text = "SCROLL LOCK"
        Me.ScrollLockKey.UseVisualStyleBackColor = True
        '
        'InsertKey
        '
        Me.InsertKey.Location = New System.Drawing.Point(6, 19)
        Me.InsertKey.Name = "KBD_45"
        Me.InsertKey.Size = New System.Drawing.Size(87, 34)
        Me.InsertKey.TabIndex = 0
        Me.InsertKey.Text = "Insert"
        Me.InsertKey.UseVisualStyleBackColor = True
        '
        'KBD_Default
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1555, 382)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DeleteKey)
        Me.Controls.Add(Me.PrintScreenKey)
        Me.Controls.Add(Me.PageDownKey)
        Me.Controls.Add(Me.PageUpKey)
        Me.Controls.Add(Me.EndKey)
        Me.Controls.Add(Me.HomeKey)
        Me.Controls.Add(Me.F12Key)
        Me.Controls.Add(Me.F11Key)
        Me.Controls.Add(Me.F10Key)
        Me.Controls.Add(Me.F9Key)
        Me.Controls.Add(Me.F8Key)
        Me.Controls.Add(Me.F7Key)
        Me.Controls.Add(Me.F6Key)
        Me.Controls.Add(Me.F5Key)
        Me.Controls.Add(Me.F4Key)
        Me.Controls.Add(Me.F3Key)
        Me.Controls.Add(Me.F2Key)
        Me.Controls.Add(Me.F1Key)
        Me.Controls.Add(Me.BackspaceKey)
        Me.Controls.Add(Me.NumpadEnterKey)
        Me.Controls.Add(Me.NumpadAddKey)
        Me.Controls.Add(Me.NumpadSubtractKey)
        Me.Controls.Add(Me.NumpadDecimalKey)
        Me.Controls.Add(Me.Numpad3Key)
        Me.Controls.Add(Me.Numpad6Key)
        Me.Controls.Add(Me.Numpad9Key)
        Me.Controls.Add(Me.NumpadMultiplyKey)
        Me.Controls.Add(Me.Numpad2Key)
        Me.Controls.Add(Me.Numpad5Key)
        Me.Controls.Add(Me.Numpad8Key)
        Me.Controls.Add(Me.NumpadDivideKey)
        Me.Controls.Add(Me.Numpad0Key)
        Me.Controls.Add(Me.Numpad1Key)
        Me.Controls.Add(Me.Numpad4Key)
        Me.Controls.Add(Me.Numpad7Key)
        Me.Controls.Add(Me.NumLockKey)
        Me.Controls.Add(Me.EqualsKey)
        Me.Controls.Add(Me.MinusKey)
        Me.Controls.Add(Me.Digit0Key)
        Me.Controls.Add(Me.Digit9Key)
        Me.Controls.Add(Me.Digit8Key)
        Me.Controls.Add(Me.Digit7Key)
        Me.Controls.Add(Me.Digit6Key)
        Me.Controls.Add(Me.Digit5Key)
        Me.Controls.Add(Me.Digit4Key)
        Me.Controls.Add(Me.Digit3Key)
        Me.Controls.Add(Me.Digit2Key)
        Me.Controls.Add(Me.RightShiftKey)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.SlashKey)
        Me.Controls.Add(Me.PeriodKey)
        Me.Controls.Add(Me.CommaKey)
        Me.Controls.Add(Me.MKey)
        Me.Controls.Add(Me.NKey)
        Me.Controls.Add(Me.BKey)
        Me.Controls.Add(Me.VKey)
        Me.Controls.Add(Me.CKey)
        Me.Controls.Add(Me.XKey)
        Me.Controls.Add(Me.ZKey)
        Me.Controls.Add(Me.RightAltKey)
        Me.Controls.Add(Me.RightControlKey)
        Me.Controls.Add(Me.ArrowRightKey)
        Me.Controls.Add(Me.ArrowDownKey)
        Me.Controls.Add(Me.ArrowUpKey)
        Me.Controls.Add(Me.ArrowLeftKey)
        Me.Controls.Add(Me.SpaceKey)
        Me.Controls.Add(Me.LeftAltKey)
        Me.Controls.Add(Me.WinKey)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.LeftControlKey)
        Me.Controls.Add(Me.CapsLockKey)
        Me.Controls.Add(Me.EnterKey)
        Me.Controls.Add(Me.QuoteKey)
        Me.Controls.Add(Me.SemicolonKey)
        Me.Controls.Add(Me.LKey)
        Me.Controls.Add(Me.KKey)
        Me.Controls.Add(Me.JKey)
        Me.Controls.Add(Me.HKey)
        Me.Controls.Add(Me.GKey)
        Me.Controls.Add(Me.FKey)
        Me.Controls.Add(Me.DKey)
        Me.Controls.Add(Me.SKey)
        Me.Controls.Add(Me.AKey)
        Me.Controls.Add(Me.LeftShiftKey)
        Me.Controls.Add(Me.Digit1Key)
        Me.Controls.Add(Me.BackslashKey)
        Me.Controls.Add(Me.RightBracketKey)
        Me.Controls.Add(Me.LeftBracketKey)
        Me.Controls.Add(Me.PKey)
        Me.Controls.Add(Me.OKey)
        Me.Controls.Add(Me.IKey)
        Me.Controls.Add(Me.UKey)
        Me.Controls.Add(Me.YKey)
        Me.Controls.Add(Me.TKey)
        Me.Controls.Add(Me.RKey)
        Me.Controls.Add(Me.EKey)
        Me.Controls.Add(Me.WKey)
        Me.Controls.Add(Me.QKey)
        Me.Controls.Add(Me.TabKey)
        Me.Controls.Add(Me.BackquoteKey)
        Me.Controls.Add(Me.EscapeKey)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1571, 420)
        Me.MinimumSize = New System.Drawing.Size(1571, 420)
        Me.Name = "KBD_Default"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dormevia Keyboard "
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EscapeKey As Button
    Friend WithEvents F1Key As Button
    Friend WithEvents F2Key As Button
    Friend WithEvents F3Key As Button
    Friend WithEvents F4Key As Button
    Friend WithEvents F5Key As Button
    Friend WithEvents F6Key As Button
    Friend WithEvents F7Key As Button
    Friend WithEvents F8Key As Button
    Friend WithEvents F9Key As Button
    Friend WithEvents F10Key As Button
    Friend WithEvents F11Key As Button
    Friend WithEvents F12Key As Button
    Friend WithEvents BackquoteKey As Button
    Friend WithEvents TabKey As Button
    Friend WithEvents Digit2Key As Button
    Friend WithEvents Digit3Key As Button
    Friend WithEvents Digit4Key As Button
    Friend WithEvents Digit5Key As Button
    Friend WithEvents Digit6Key As Button
    Friend WithEvents Digit7Key As Button
    Friend WithEvents Digit8Key As Button
    Friend WithEvents Digit9Key As Button
    Friend WithEvents Digit0Key As Button
    Friend WithEvents MinusKey As Button
    Friend WithEvents EqualsKey As Button
    Friend WithEvents BackspaceKey As Button
    Friend WithEvents Digit1Key As Button
    Friend WithEvents LeftShiftKey As Button
    Friend WithEvents LeftControlKey As Button
    Friend WithEvents QKey As Button
    Friend WithEvents WKey As Button
    Friend WithEvents EKey As Button
    Friend WithEvents RKey As Button
    Friend WithEvents TKey As Button
    Friend WithEvents YKey As Button
    Friend WithEvents UKey As Button
    Friend WithEvents IKey As Button
    Friend WithEvents OKey As Button
    Friend WithEvents PKey As Button
    Friend WithEvents LeftBracketKey As Button
    Friend WithEvents RightBracketKey As Button
    Friend WithEvents BackslashKey As Button
    Friend WithEvents CapsLockKey As Button
    Friend WithEvents AKey As Button
    Friend WithEvents SKey As Button
    Friend WithEvents DKey As Button
    Friend WithEvents FKey As Button
    Friend WithEvents GKey As Button
    Friend WithEvents HKey As Button
    Friend WithEvents JKey As Button
    Friend WithEvents KKey As Button
    Friend WithEvents LKey As Button
    Friend WithEvents SemicolonKey As Button
    Friend WithEvents QuoteKey As Button
    Friend WithEvents EnterKey As Button
    Friend WithEvents ZKey As Button
    Friend WithEvents XKey As Button
    Friend WithEvents CKey As Button
    Friend WithEvents VKey As Button
    Friend WithEvents BKey As Button
    Friend WithEvents NKey As Button
    Friend WithEvents MKey As Button
    Friend WithEvents CommaKey As Button
    Friend WithEvents PeriodKey As Button
    Friend WithEvents SlashKey As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents RightShiftKey As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents WinKey As Button
    Friend WithEvents LeftAltKey As Button
    Friend WithEvents ArrowLeftKey As Button
    Friend WithEvents ArrowUpKey As Button
    Friend WithEvents ArrowRightKey As Button
    Friend WithEvents RightControlKey As Button
    Friend WithEvents RightAltKey As Button
    Friend WithEvents ArrowDownKey As Button
    Friend WithEvents SpaceKey As Button
    Friend WithEvents PrintScreenKey As Button
    Friend WithEvents DeleteKey As Button
    Friend WithEvents NumLockKey As Button
    Friend WithEvents NumpadDivideKey As Button
    Friend WithEvents NumpadMultiplyKey As Button
    Friend WithEvents NumpadSubtractKey As Button
    Friend WithEvents Numpad7Key As Button
    Friend WithEvents Numpad8Key As Button
    Friend WithEvents Numpad9Key As Button
    Friend WithEvents NumpadAddKey As Button
    Friend WithEvents Numpad4Key As Button
    Friend WithEvents Numpad5Key As Button
    Friend WithEvents Numpad6Key As Button
    Friend WithEvents Numpad1Key As Button
    Friend WithEvents Numpad2Key As Button
    Friend WithEvents Numpad3Key As Button
    Friend WithEvents NumpadEnterKey As Button
    Friend WithEvents Numpad0Key As Button
    Friend WithEvents NumpadDecimalKey As Button
    Friend WithEvents HomeKey As Button
    Friend WithEvents EndKey As Button
    Friend WithEvents PageUpKey As Button
    Friend WithEvents PageDownKey As Button
    Friend WithEvents MiscKey As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PauseKey As Button
    Friend WithEvents ScrollLockKey As Button
    Friend WithEvents InsertKey As Button
    Friend WithEvents ClearKey As Button
    Friend WithEvents PrintKey As Button
    Friend WithEvents SelectKey As Button
    Friend WithEvents KC_lable As Label
End Class
