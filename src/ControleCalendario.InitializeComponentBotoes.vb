Option Strict Off
Option Explicit On

Imports System
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports Arcadia.PowerTouch

Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentBotoes()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ControleCalendario))
        Me._lblValor_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_1, CType(1, Short))
        Me._lblValor_1.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_1.Name = "_lblValor_1"
        Me._lblValor_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_1.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_1.TabIndex = 2
        Me._lblValor_1.Text = "999.999,00"
        Me._lblValor_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtValor
        '
        Me.txtValor.Location = New System.Drawing.Point(632, 448)
        Me.txtValor.Name = "txtValor"
        Me.txtValor.TabIndex = 2
        Me.txtValor.Text = ""
        Me.txtValor.Visible = False
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(632, 440)
        Me.txtData.Name = "txtData"
        Me.txtData.TabIndex = 3
        Me.txtData.Text = ""
        Me.txtData.Visible = False
        '
        'PBMes
        '
        Me.PBMes.Active = False
        Me.PBMes.AppearanceStyle = Arcadia.PowerTouch.PowerButtonEnum.asdAppearanceStyle.asdAppearanceStyleFlatWBorders
        Me.PBMes.BackColor = System.Drawing.SystemColors.Control
        Me.PBMes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PBMes.BorderStyle = Arcadia.PowerTouch.PowerButtonEnum.asdBorderStyle.asdBorderStyleAll
        Me.PBMes.ClickSound = Arcadia.PowerTouch.PowerButtonEnum.asdClickSound.asdSoundDefault
        Me.PBMes.CornerStyle = "1;1;0;0"
        Me.PBMes.DisabledFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PBMes.DisabledGradient = True
        Me.PBMes.DisabledGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBMes.DisabledGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBMes.DownBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PBMes.DownFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PBMes.DownGradient = True
        Me.PBMes.DownGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBMes.DownGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBMes.DownGradientStyleVariant = Arcadia.PowerTouch.PowerButtonEnum.asdGradientStyleVariant.asdVariant1
        Me.PBMes.FlatStyle = Arcadia.PowerTouch.PowerButtonEnum.asdFlatStyle.asdFlatStylePopup
        Me.PBMes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBMes.ForeColor = System.Drawing.Color.Navy
        Me.PBMes.Gradient = True
        Me.PBMes.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBMes.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBMes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PBMes.ImageEffectWhenMouseDown = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectHighContrast
        Me.PBMes.ImageEffectWhenMouseOver = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectShrink
        Me.PBMes.ImageMargins = "3;0;0;0"
        Me.PBMes.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PBMes.Location = New System.Drawing.Point(11, 8)
        Me.PBMes.MenuButtonStyle = Arcadia.PowerTouch.PowerButtonEnum.asdMenuButtonStyle.asdMenuButtonStyleFixed
        Me.PBMes.MenuFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PBMes.MouseInBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PBMes.MouseInFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PBMes.MouseInGradient = True
        Me.PBMes.MouseInGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBMes.MouseInGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBMes.Name = "PBMes"
        Me.PBMes.ShowDefaultBorder = False
        Me.PBMes.ShowFocusBorder = False
        Me.PBMes.ShowMenuButtonTriangle = False
        Me.PBMes.Size = New System.Drawing.Size(349, 32)
        Me.PBMes.TabIndex = 61
        Me.PBMes.Text = "Outubro"
        Me.PBMes.TextMargins = "0;0;0;0"
        Me.PBMes.XPColorScheme = Arcadia.PowerTouch.PowerButtonEnum.asdXPColorScheme.asdXPColorSchemeNormal
        '
        'PbAno
        '
        Me.PbAno.Active = False
        Me.PbAno.AppearanceStyle = Arcadia.PowerTouch.PowerButtonEnum.asdAppearanceStyle.asdAppearanceStyleFlatWBorders
        Me.PbAno.BackColor = System.Drawing.SystemColors.Control
        Me.PbAno.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PbAno.BorderStyle = Arcadia.PowerTouch.PowerButtonEnum.asdBorderStyle.asdBorderStyleAll
        Me.PbAno.ClickSound = Arcadia.PowerTouch.PowerButtonEnum.asdClickSound.asdSoundDefault
        Me.PbAno.CornerStyle = "0;0;1;1"
        Me.PbAno.DisabledFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PbAno.DisabledGradient = True
        Me.PbAno.DisabledGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PbAno.DisabledGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PbAno.DownBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PbAno.DownFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PbAno.DownGradient = True
        Me.PbAno.DownGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PbAno.DownGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PbAno.DownGradientStyleVariant = Arcadia.PowerTouch.PowerButtonEnum.asdGradientStyleVariant.asdVariant1
        Me.PbAno.FlatStyle = Arcadia.PowerTouch.PowerButtonEnum.asdFlatStyle.asdFlatStylePopup
        Me.PbAno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PbAno.ForeColor = System.Drawing.Color.Navy
        Me.PbAno.Gradient = True
        Me.PbAno.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PbAno.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PbAno.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PbAno.ImageEffectWhenMouseDown = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectHighContrast
        Me.PbAno.ImageEffectWhenMouseOver = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectShrink
        Me.PbAno.ImageMargins = "3;0;0;0"
        Me.PbAno.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PbAno.Location = New System.Drawing.Point(360, 8)
        Me.PbAno.MenuButtonStyle = Arcadia.PowerTouch.PowerButtonEnum.asdMenuButtonStyle.asdMenuButtonStyleFixed
        Me.PbAno.MenuFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PbAno.MouseInBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PbAno.MouseInFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PbAno.MouseInGradient = True
        Me.PbAno.MouseInGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PbAno.MouseInGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PbAno.Name = "PbAno"
        Me.PbAno.ShowDefaultBorder = False
        Me.PbAno.ShowFocusBorder = False
        Me.PbAno.ShowMenuButtonTriangle = False
        Me.PbAno.Size = New System.Drawing.Size(68, 32)
        Me.PbAno.TabIndex = 62
        Me.PbAno.Text = "2005"
        Me.PbAno.TextMargins = "0;0;0;0"
        Me.PbAno.XPColorScheme = Arcadia.PowerTouch.PowerButtonEnum.asdXPColorScheme.asdXPColorSchemeNormal
        '
        'PowerButtonProximo
        '
        Me.PowerButtonProximo.AppearanceStyle = Arcadia.PowerTouch.PowerButtonEnum.asdAppearanceStyle.asdAppearanceStyleFlatWBorders
        Me.PowerButtonProximo.BackColor = System.Drawing.SystemColors.Control
        Me.PowerButtonProximo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerButtonProximo.BorderStyle = Arcadia.PowerTouch.PowerButtonEnum.asdBorderStyle.asdBorderStyleAll
        Me.PowerButtonProximo.CornerStyle = "0;0;1;1"
        Me.PowerButtonProximo.DisabledFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PowerButtonProximo.DisabledGradient = True
        Me.PowerButtonProximo.DisabledGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PowerButtonProximo.DisabledGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PowerButtonProximo.DisabledImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PowerButtonProximo.DisabledImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PowerButtonProximo.DownBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PowerButtonProximo.DownFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PowerButtonProximo.DownGradient = True
        Me.PowerButtonProximo.DownGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.PowerButtonProximo.DownGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.PowerButtonProximo.DownGradientStyleVariant = Arcadia.PowerTouch.PowerButtonEnum.asdGradientStyleVariant.asdVariant1
        Me.PowerButtonProximo.FlatStyle = Arcadia.PowerTouch.PowerButtonEnum.asdFlatStyle.asdFlatStylePopup
        Me.PowerButtonProximo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerButtonProximo.ForeColor = System.Drawing.Color.Navy
        Me.PowerButtonProximo.Gradient = True
        Me.PowerButtonProximo.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PowerButtonProximo.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PowerButtonProximo.Image = CType(resources.GetObject("PowerButtonProximo.Image"), System.Drawing.Image)
        Me.PowerButtonProximo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PowerButtonProximo.ImageEffectWhenMouseDown = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectHighContrast
        Me.PowerButtonProximo.ImageEffectWhenMouseOver = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectShrink
        Me.PowerButtonProximo.ImageMargins = "7;4;5;5"
        Me.PowerButtonProximo.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PowerButtonProximo.Location = New System.Drawing.Point(344, 368)
        Me.PowerButtonProximo.MenuButtonStyle = Arcadia.PowerTouch.PowerButtonEnum.asdMenuButtonStyle.asdMenuButtonStyleFixed
        Me.PowerButtonProximo.MenuFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PowerButtonProximo.MenuItems.AddRange(New Arcadia.PowerTouch.PowerButtonMenuItem() {Me.PowerButtonMenuItem5})
        Me.PowerButtonProximo.MenuSidebar = True
        Me.PowerButtonProximo.MouseInBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PowerButtonProximo.MouseInFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PowerButtonProximo.MouseInGradient = True
        Me.PowerButtonProximo.MouseInGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PowerButtonProximo.MouseInGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.PowerButtonProximo.Name = "PowerButtonProximo"
        Me.PowerButtonProximo.ShowDefaultBorder = False
        Me.PowerButtonProximo.ShowFocusBorder = False
        Me.PowerButtonProximo.Size = New System.Drawing.Size(88, 32)
        Me.PowerButtonProximo.TabIndex = 64
        Me.PowerButtonProximo.Text = "&Próximo"
        Me.PowerButtonProximo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PowerButtonProximo.TextMargins = "0;0;8;0"
        Me.PowerButtonProximo.XPColorScheme = Arcadia.PowerTouch.PowerButtonEnum.asdXPColorScheme.asdXPColorSchemeNormal
        '
        'PowerButtonMenuItem5
        '
        Me.PowerButtonMenuItem5.Index = 0
        Me.PowerButtonMenuItem5.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.PowerButtonMenuItem5.SidebarImage = CType(resources.GetObject("PowerButtonMenuItem5.SidebarImage"), System.Drawing.Image)
        Me.PowerButtonMenuItem5.Text = "Fechar Conta"
        '
        'PowerButtonAnterior
        '
        Me.PowerButtonAnterior.AppearanceStyle = Arcadia.PowerTouch.PowerButtonEnum.asdAppearanceStyle.asdAppearanceStyleFlatWBorders
        Me.PowerButtonAnterior.BackColor = System.Drawing.SystemColors.Control
        Me.PowerButtonAnterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerButtonAnterior.BorderStyle = Arcadia.PowerTouch.PowerButtonEnum.asdBorderStyle.asdBorderStyleAll
        Me.PowerButtonAnterior.CornerStyle = "1;1;0;0"
        Me.PowerButtonAnterior.DisabledFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PowerButtonAnterior.DisabledGradient = True
        Me.PowerButtonAnterior.DisabledGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PowerButtonAnterior.DisabledGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PowerButtonAnterior.DisabledImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PowerButtonAnterior.DisabledImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PowerButtonAnterior.DownBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PowerButtonAnterior.DownFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PowerButtonAnterior.DownGradient = True
        Me.PowerButtonAnterior.DownGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.PowerButtonAnterior.DownGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.PowerButtonAnterior.DownGradientStyleVariant = Arcadia.PowerTouch.PowerButtonEnum.asdGradientStyleVariant.asdVariant1
        Me.PowerButtonAnterior.FlatStyle = Arcadia.PowerTouch.PowerButtonEnum.asdFlatStyle.asdFlatStylePopup
        Me.PowerButtonAnterior.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerButtonAnterior.ForeColor = System.Drawing.Color.Navy
        Me.PowerButtonAnterior.Gradient = True
        Me.PowerButtonAnterior.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PowerButtonAnterior.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PowerButtonAnterior.Image = CType(resources.GetObject("PowerButtonAnterior.Image"), System.Drawing.Image)
        Me.PowerButtonAnterior.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PowerButtonAnterior.ImageEffectWhenMouseDown = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectHighContrast
        Me.PowerButtonAnterior.ImageEffectWhenMouseOver = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectShrink
        Me.PowerButtonAnterior.ImageMargins = "5;4;5;5"
        Me.PowerButtonAnterior.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PowerButtonAnterior.Location = New System.Drawing.Point(11, 368)
        Me.PowerButtonAnterior.MenuButtonStyle = Arcadia.PowerTouch.PowerButtonEnum.asdMenuButtonStyle.asdMenuButtonStyleFixed
        Me.PowerButtonAnterior.MenuFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PowerButtonAnterior.MenuItems.AddRange(New Arcadia.PowerTouch.PowerButtonMenuItem() {Me.PowerButtonMenuItem4})
        Me.PowerButtonAnterior.MenuSidebar = True
        Me.PowerButtonAnterior.MouseInBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PowerButtonAnterior.MouseInFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PowerButtonAnterior.MouseInGradient = True
        Me.PowerButtonAnterior.MouseInGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PowerButtonAnterior.MouseInGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.PowerButtonAnterior.Name = "PowerButtonAnterior"
        Me.PowerButtonAnterior.ShowDefaultBorder = False
        Me.PowerButtonAnterior.ShowFocusBorder = False
        Me.PowerButtonAnterior.Size = New System.Drawing.Size(84, 32)
        Me.PowerButtonAnterior.TabIndex = 63
        Me.PowerButtonAnterior.Text = "&Anterior"
        Me.PowerButtonAnterior.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PowerButtonAnterior.TextMargins = "0;0;8;0"
        Me.PowerButtonAnterior.XPColorScheme = Arcadia.PowerTouch.PowerButtonEnum.asdXPColorScheme.asdXPColorSchemeNormal
        '
        'PowerButtonMenuItem4
        '
        Me.PowerButtonMenuItem4.Index = 0
        Me.PowerButtonMenuItem4.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.PowerButtonMenuItem4.SidebarImage = CType(resources.GetObject("PowerButtonMenuItem4.SidebarImage"), System.Drawing.Image)
        Me.PowerButtonMenuItem4.Text = "Fechar Conta"
        '
        'txtPanelSelecionado
        '
        Me.txtPanelSelecionado.Location = New System.Drawing.Point(648, 456)
        Me.txtPanelSelecionado.Name = "txtPanelSelecionado"
        Me.txtPanelSelecionado.TabIndex = 65
        Me.txtPanelSelecionado.Text = ""
        Me.txtPanelSelecionado.Visible = False
        '
        'txtMes
        '
        Me.txtMes.Location = New System.Drawing.Point(440, 448)
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Size = New System.Drawing.Size(40, 20)
        Me.txtMes.TabIndex = 66
        Me.txtMes.Text = ""
        Me.txtMes.Visible = False
        '
        'txtAno
        '
        Me.txtAno.Location = New System.Drawing.Point(496, 448)
        Me.txtAno.Name = "txtAno"
        Me.txtAno.Size = New System.Drawing.Size(40, 20)
        Me.txtAno.TabIndex = 67
        Me.txtAno.Text = ""
        Me.txtAno.Visible = False
        '
        'PBTotal
        '
        Me.PBTotal.Active = False
        Me.PBTotal.AppearanceStyle = Arcadia.PowerTouch.PowerButtonEnum.asdAppearanceStyle.asdAppearanceStyleFlatWBorders
        Me.PBTotal.BackColor = System.Drawing.SystemColors.Control
        Me.PBTotal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PBTotal.BorderStyle = Arcadia.PowerTouch.PowerButtonEnum.asdBorderStyle.asdBorderStyleAll
        Me.PBTotal.ClickSound = Arcadia.PowerTouch.PowerButtonEnum.asdClickSound.asdSoundDefault
        Me.PBTotal.DisabledFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PBTotal.DisabledGradient = True
        Me.PBTotal.DisabledGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBTotal.DisabledGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBTotal.DownBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PBTotal.DownFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PBTotal.DownGradient = True
        Me.PBTotal.DownGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBTotal.DownGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBTotal.DownGradientStyleVariant = Arcadia.PowerTouch.PowerButtonEnum.asdGradientStyleVariant.asdVariant1
        Me.PBTotal.FlatStyle = Arcadia.PowerTouch.PowerButtonEnum.asdFlatStyle.asdFlatStylePopup
        Me.PBTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBTotal.ForeColor = System.Drawing.Color.Navy
        Me.PBTotal.Gradient = True
        Me.PBTotal.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBTotal.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBTotal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PBTotal.ImageEffectWhenMouseDown = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectHighContrast
        Me.PBTotal.ImageEffectWhenMouseOver = Arcadia.PowerTouch.PowerButtonEnum.asdImageEffect.asdImageEffectShrink
        Me.PBTotal.ImageMargins = "3;0;0;0"
        Me.PBTotal.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PBTotal.Location = New System.Drawing.Point(95, 368)
        Me.PBTotal.MenuButtonStyle = Arcadia.PowerTouch.PowerButtonEnum.asdMenuButtonStyle.asdMenuButtonStyleFixed
        Me.PBTotal.MenuFont = New System.Drawing.Font("Arial", 8.25!)
        Me.PBTotal.MouseInBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PBTotal.MouseInFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic)
        Me.PBTotal.MouseInGradient = True
        Me.PBTotal.MouseInGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PBTotal.MouseInGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBTotal.Name = "PBTotal"
        Me.PBTotal.ShowDefaultBorder = False
        Me.PBTotal.ShowFocusBorder = False
        Me.PBTotal.ShowMenuButtonTriangle = False
        Me.PBTotal.Size = New System.Drawing.Size(249, 32)
        Me.PBTotal.TabIndex = 125
        Me.PBTotal.TextMargins = "0;0;0;0"
        Me.PBTotal.XPColorScheme = Arcadia.PowerTouch.PowerButtonEnum.asdXPColorScheme.asdXPColorSchemeNormal
        '
        'txtCorFundoOriginal
        '
        Me.txtCorFundoOriginal.Location = New System.Drawing.Point(544, 368)
        Me.txtCorFundoOriginal.Name = "txtCorFundoOriginal"
        Me.txtCorFundoOriginal.TabIndex = 126
        Me.txtCorFundoOriginal.Text = ""
        Me.txtCorFundoOriginal.Visible = False
        '
        'lblDomingo
        '
        Me.lblDomingo.AutoSize = True
        Me.lblDomingo.BackColor = System.Drawing.Color.Transparent
        Me.lblDomingo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDomingo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomingo.ForeColor = System.Drawing.Color.Navy
        Me.lblDomingo.Location = New System.Drawing.Point(11, 56)
        Me.lblDomingo.Name = "lblDomingo"
        Me.lblDomingo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDomingo.Size = New System.Drawing.Size(52, 16)
        Me.lblDomingo.TabIndex = 127
        Me.lblDomingo.Text = "Domingo"
        '
        'lblSegunda
        '
        Me.lblSegunda.AutoSize = True
        Me.lblSegunda.BackColor = System.Drawing.Color.Transparent
        Me.lblSegunda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSegunda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSegunda.ForeColor = System.Drawing.Color.Navy
        Me.lblSegunda.Location = New System.Drawing.Point(71, 56)
        Me.lblSegunda.Name = "lblSegunda"
        Me.lblSegunda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSegunda.Size = New System.Drawing.Size(50, 16)
        Me.lblSegunda.TabIndex = 128
        Me.lblSegunda.Text = "Segunda"
        '
        'lblTerca
        '
        Me.lblTerca.AutoSize = True
        Me.lblTerca.BackColor = System.Drawing.Color.Transparent
        Me.lblTerca.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTerca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerca.ForeColor = System.Drawing.Color.Navy
        Me.lblTerca.Location = New System.Drawing.Point(131, 56)
        Me.lblTerca.Name = "lblTerca"
        Me.lblTerca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTerca.Size = New System.Drawing.Size(33, 16)
        Me.lblTerca.TabIndex = 129
        Me.lblTerca.Text = "Terça"
        '
        'lblQuarta
        '
        Me.lblQuarta.AutoSize = True
        Me.lblQuarta.BackColor = System.Drawing.Color.Transparent
        Me.lblQuarta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuarta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuarta.ForeColor = System.Drawing.Color.Navy
        Me.lblQuarta.Location = New System.Drawing.Point(191, 56)
        Me.lblQuarta.Name = "lblQuarta"
        Me.lblQuarta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuarta.Size = New System.Drawing.Size(39, 16)
        Me.lblQuarta.TabIndex = 130
        Me.lblQuarta.Text = "Quarta"
        '
        'lblQuinta
        '
        Me.lblQuinta.AutoSize = True
        Me.lblQuinta.BackColor = System.Drawing.Color.Transparent
        Me.lblQuinta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuinta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuinta.ForeColor = System.Drawing.Color.Navy
        Me.lblQuinta.Location = New System.Drawing.Point(251, 56)
        Me.lblQuinta.Name = "lblQuinta"
        Me.lblQuinta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuinta.Size = New System.Drawing.Size(39, 16)
        Me.lblQuinta.TabIndex = 131
        Me.lblQuinta.Text = "Quinta"
        '
        'lblSexta
        '
        Me.lblSexta.AutoSize = True
        Me.lblSexta.BackColor = System.Drawing.Color.Transparent
        Me.lblSexta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSexta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexta.ForeColor = System.Drawing.Color.Navy
        Me.lblSexta.Location = New System.Drawing.Point(311, 56)
        Me.lblSexta.Name = "lblSexta"
        Me.lblSexta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSexta.Size = New System.Drawing.Size(33, 16)
        Me.lblSexta.TabIndex = 132
        Me.lblSexta.Text = "Sexta"
        '
        'lblSabado
        '
        Me.lblSabado.AutoSize = True
        Me.lblSabado.BackColor = System.Drawing.Color.Transparent
        Me.lblSabado.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSabado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSabado.ForeColor = System.Drawing.Color.Navy
        Me.lblSabado.Location = New System.Drawing.Point(371, 56)
        Me.lblSabado.Name = "lblSabado"
        Me.lblSabado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSabado.Size = New System.Drawing.Size(44, 16)
        Me.lblSabado.TabIndex = 133
        Me.lblSabado.Text = "Sábado"
        '
        'GridControl1
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(16, 400)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(400, 120)
        Me.GridControl1.TabIndex = 134
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.DisplayFormat.FormatString = "d"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "Data Vencimento"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "Valor"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'ControleCalendario
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.txtCorFundoOriginal)
        Me.Controls.Add(Me.PBTotal)
        Me.Controls.Add(Me.txtAno)
        Me.Controls.Add(Me.txtMes)
        Me.Controls.Add(Me.txtPanelSelecionado)
        Me.Controls.Add(Me.PowerButtonProximo)
        Me.Controls.Add(Me.PowerButtonAnterior)
        Me.Controls.Add(Me.PbAno)
        Me.Controls.Add(Me.PBMes)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.txtValor)
        Me.Controls.Add(Me._PainelDia_42)
        Me.Controls.Add(Me._PainelDia_41)
        Me.Controls.Add(Me._PainelDia_40)
        Me.Controls.Add(Me._PainelDia_39)
        Me.Controls.Add(Me._PainelDia_38)
        Me.Controls.Add(Me._PainelDia_37)
        Me.Controls.Add(Me._PainelDia_36)
        Me.Controls.Add(Me._PainelDia_35)
        Me.Controls.Add(Me._PainelDia_34)
        Me.Controls.Add(Me._PainelDia_33)
        Me.Controls.Add(Me._PainelDia_32)
        Me.Controls.Add(Me._PainelDia_31)
        Me.Controls.Add(Me._PainelDia_30)
        Me.Controls.Add(Me._PainelDia_29)
        Me.Controls.Add(Me._PainelDia_28)
        Me.Controls.Add(Me._PainelDia_27)
        Me.Controls.Add(Me._PainelDia_26)
        Me.Controls.Add(Me._PainelDia_25)
        Me.Controls.Add(Me._PainelDia_24)
        Me.Controls.Add(Me._PainelDia_23)
        Me.Controls.Add(Me._PainelDia_22)
        Me.Controls.Add(Me._PainelDia_21)
        Me.Controls.Add(Me._PainelDia_20)
        Me.Controls.Add(Me._PainelDia_19)
        Me.Controls.Add(Me._PainelDia_18)
        Me.Controls.Add(Me._PainelDia_17)
        Me.Controls.Add(Me._PainelDia_16)
        Me.Controls.Add(Me._PainelDia_15)
        Me.Controls.Add(Me._PainelDia_14)
        Me.Controls.Add(Me._PainelDia_13)
        Me.Controls.Add(Me._PainelDia_12)
        Me.Controls.Add(Me._PainelDia_11)
        Me.Controls.Add(Me._PainelDia_10)
        Me.Controls.Add(Me._PainelDia_9)
        Me.Controls.Add(Me._PainelDia_8)
        Me.Controls.Add(Me._PainelDia_7)
        Me.Controls.Add(Me._PainelDia_6)
        Me.Controls.Add(Me._PainelDia_5)
        Me.Controls.Add(Me._PainelDia_4)
        Me.Controls.Add(Me._PainelDia_3)
        Me.Controls.Add(Me._PainelDia_2)
        Me.Controls.Add(Me._PainelDia_1)
        Me.Controls.Add(Me.lblSabado)
        Me.Controls.Add(Me.lblSexta)
        Me.Controls.Add(Me.lblQuinta)
        Me.Controls.Add(Me.lblQuarta)
        Me.Controls.Add(Me.lblTerca)
        Me.Controls.Add(Me.lblSegunda)
        Me.Controls.Add(Me.lblDomingo)
        Me.Name = "ControleCalendario"
        Me.Size = New System.Drawing.Size(440, 408)
        CType(Me.PainelDia, System.ComponentModel.ISupportInitialize).EndInit()
        Me._PainelDia_42.ResumeLayout(False)
        Me._PainelDia_41.ResumeLayout(False)
        Me._PainelDia_40.ResumeLayout(False)
        Me._PainelDia_39.ResumeLayout(False)
        Me._PainelDia_38.ResumeLayout(False)
        Me._PainelDia_37.ResumeLayout(False)
        Me._PainelDia_36.ResumeLayout(False)
        Me._PainelDia_35.ResumeLayout(False)
        Me._PainelDia_34.ResumeLayout(False)
        Me._PainelDia_33.ResumeLayout(False)
        Me._PainelDia_32.ResumeLayout(False)
        Me._PainelDia_31.ResumeLayout(False)
        Me._PainelDia_30.ResumeLayout(False)
        Me._PainelDia_29.ResumeLayout(False)
        Me._PainelDia_28.ResumeLayout(False)
        Me._PainelDia_27.ResumeLayout(False)
        Me._PainelDia_26.ResumeLayout(False)
        Me._PainelDia_25.ResumeLayout(False)
        Me._PainelDia_24.ResumeLayout(False)
        Me._PainelDia_23.ResumeLayout(False)
        Me._PainelDia_22.ResumeLayout(False)
        Me._PainelDia_21.ResumeLayout(False)
        Me._PainelDia_20.ResumeLayout(False)
        Me._PainelDia_19.ResumeLayout(False)
        Me._PainelDia_18.ResumeLayout(False)
        Me._PainelDia_17.ResumeLayout(False)
        Me._PainelDia_16.ResumeLayout(False)
        Me._PainelDia_15.ResumeLayout(False)
        Me._PainelDia_14.ResumeLayout(False)
        Me._PainelDia_13.ResumeLayout(False)
        Me._PainelDia_12.ResumeLayout(False)
        Me._PainelDia_11.ResumeLayout(False)
        Me._PainelDia_10.ResumeLayout(False)
        Me._PainelDia_9.ResumeLayout(False)
        Me._PainelDia_8.ResumeLayout(False)
        Me._PainelDia_7.ResumeLayout(False)
        Me._PainelDia_6.ResumeLayout(False)
        Me._PainelDia_5.ResumeLayout(False)
        Me._PainelDia_4.ResumeLayout(False)
        Me._PainelDia_3.ResumeLayout(False)
        Me._PainelDia_2.ResumeLayout(False)
        Me._PainelDia_1.ResumeLayout(False)
        CType(Me.lblDia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
