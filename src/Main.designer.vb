<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenProjectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveProjectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveDataToBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntoBank1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntoBank2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadDriverDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadResponseFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DSP_ConfigurationMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS3004MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS3004Stereo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS3004TwoWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XMono = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XStereo = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XTwoWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XStereoPlusSub = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XThreeWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706Stereo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706TwoWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706StereoPlusSub = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706ThreeWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245Stereo = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245TwoWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245StereoPlusSub = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245ThreeWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1953MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1953Stereo = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1953TwoWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1953StereoPlusSub = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1953ThreeWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.I2CDebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.I2CDebug_MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toggle_Blocks = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteMemory_MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Setup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorSchemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResistorColorCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubduedColorCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TackyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RandomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersimmonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AquaTransparentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Resolution_and_Range = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioDevelopersRoadmapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenTweeterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TweeterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WooferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bank1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bank2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TargetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS3004ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS3103ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAS5706ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CS4245ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STA32XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AD1975ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleDriverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwowayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThreewayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DriverOffsetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HintsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionsAndRoadmapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TweeterBox = New System.Windows.Forms.TextBox()
        Me.MidBox = New System.Windows.Forms.TextBox()
        Me.WooferBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Tweeterlabel = New System.Windows.Forms.Label()
        Me.Midlabel = New System.Windows.Forms.Label()
        Me.Wooferlabel = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.DSP_ConfigurationMenuItem, Me.I2CDebugToolStripMenuItem, Me.Setup, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(472, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenProjectToolStripMenuItem1, Me.SaveProjectToolStripMenuItem1, Me.SaveDataToBoardToolStripMenuItem, Me.LoadDriverDataToolStripMenuItem, Me.LoadResponseFileToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'OpenProjectToolStripMenuItem1
        '
        Me.OpenProjectToolStripMenuItem1.Name = "OpenProjectToolStripMenuItem1"
        Me.OpenProjectToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.OpenProjectToolStripMenuItem1.Text = "Open Project"
        '
        'SaveProjectToolStripMenuItem1
        '
        Me.SaveProjectToolStripMenuItem1.Name = "SaveProjectToolStripMenuItem1"
        Me.SaveProjectToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.SaveProjectToolStripMenuItem1.Text = "Save Project"
        '
        'SaveDataToBoardToolStripMenuItem
        '
        Me.SaveDataToBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntoBank1ToolStripMenuItem, Me.IntoBank2ToolStripMenuItem})
        Me.SaveDataToBoardToolStripMenuItem.Name = "SaveDataToBoardToolStripMenuItem"
        Me.SaveDataToBoardToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SaveDataToBoardToolStripMenuItem.Text = "Save Data to Board"
        '
        'IntoBank1ToolStripMenuItem
        '
        Me.IntoBank1ToolStripMenuItem.Name = "IntoBank1ToolStripMenuItem"
        Me.IntoBank1ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.IntoBank1ToolStripMenuItem.Text = "into Bank 1"
        '
        'IntoBank2ToolStripMenuItem
        '
        Me.IntoBank2ToolStripMenuItem.Name = "IntoBank2ToolStripMenuItem"
        Me.IntoBank2ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.IntoBank2ToolStripMenuItem.Text = "into Bank 2"
        '
        'LoadDriverDataToolStripMenuItem
        '
        Me.LoadDriverDataToolStripMenuItem.Name = "LoadDriverDataToolStripMenuItem"
        Me.LoadDriverDataToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LoadDriverDataToolStripMenuItem.Text = "Load Driver Data"
        '
        'LoadResponseFileToolStripMenuItem
        '
        Me.LoadResponseFileToolStripMenuItem.Name = "LoadResponseFileToolStripMenuItem"
        Me.LoadResponseFileToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LoadResponseFileToolStripMenuItem.Text = "Load Response File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'DSP_ConfigurationMenuItem
        '
        Me.DSP_ConfigurationMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAS3004MenuItem, Me.STA32XMenuItem, Me.TAS5706MenuItem, Me.CS4245MenuItem, Me.AD1953MenuItem})
        Me.DSP_ConfigurationMenuItem.Name = "DSP_ConfigurationMenuItem"
        Me.DSP_ConfigurationMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.DSP_ConfigurationMenuItem.Text = "DSP/Configuration"
        '
        'TAS3004MenuItem
        '
        Me.TAS3004MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAS3004Stereo, Me.TAS3004TwoWay})
        Me.TAS3004MenuItem.Name = "TAS3004MenuItem"
        Me.TAS3004MenuItem.Size = New System.Drawing.Size(122, 22)
        Me.TAS3004MenuItem.Text = "TAS3004 "
        '
        'TAS3004Stereo
        '
        Me.TAS3004Stereo.Name = "TAS3004Stereo"
        Me.TAS3004Stereo.Size = New System.Drawing.Size(210, 22)
        Me.TAS3004Stereo.Text = "Fullrange with EQ (stereo)"
        '
        'TAS3004TwoWay
        '
        Me.TAS3004TwoWay.Name = "TAS3004TwoWay"
        Me.TAS3004TwoWay.Size = New System.Drawing.Size(210, 22)
        Me.TAS3004TwoWay.Text = "2-way"
        '
        'STA32XMenuItem
        '
        Me.STA32XMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STA32XMono, Me.STA32XStereo, Me.STA32XTwoWay, Me.STA32XStereoPlusSub, Me.STA32XThreeWay})
        Me.STA32XMenuItem.Name = "STA32XMenuItem"
        Me.STA32XMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.STA32XMenuItem.Text = "STA32X"
        '
        'STA32XMono
        '
        Me.STA32XMono.Name = "STA32XMono"
        Me.STA32XMono.Size = New System.Drawing.Size(210, 22)
        Me.STA32XMono.Text = "Mono (parallel)"
        '
        'STA32XStereo
        '
        Me.STA32XStereo.Name = "STA32XStereo"
        Me.STA32XStereo.Size = New System.Drawing.Size(210, 22)
        Me.STA32XStereo.Text = "Fullrange with EQ (stereo)"
        '
        'STA32XTwoWay
        '
        Me.STA32XTwoWay.Name = "STA32XTwoWay"
        Me.STA32XTwoWay.Size = New System.Drawing.Size(210, 22)
        Me.STA32XTwoWay.Text = "2-way"
        '
        'STA32XStereoPlusSub
        '
        Me.STA32XStereoPlusSub.Name = "STA32XStereoPlusSub"
        Me.STA32XStereoPlusSub.Size = New System.Drawing.Size(210, 22)
        Me.STA32XStereoPlusSub.Text = "2.1 (stereo + sub)"
        '
        'STA32XThreeWay
        '
        Me.STA32XThreeWay.Name = "STA32XThreeWay"
        Me.STA32XThreeWay.Size = New System.Drawing.Size(210, 22)
        Me.STA32XThreeWay.Text = "3-way"
        '
        'TAS5706MenuItem
        '
        Me.TAS5706MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAS5706Stereo, Me.TAS5706TwoWay, Me.TAS5706StereoPlusSub, Me.TAS5706ThreeWay})
        Me.TAS5706MenuItem.Name = "TAS5706MenuItem"
        Me.TAS5706MenuItem.Size = New System.Drawing.Size(122, 22)
        Me.TAS5706MenuItem.Text = "TAS5706"
        '
        'TAS5706Stereo
        '
        Me.TAS5706Stereo.Name = "TAS5706Stereo"
        Me.TAS5706Stereo.Size = New System.Drawing.Size(210, 22)
        Me.TAS5706Stereo.Text = "Fullrange with EQ (stereo)"
        '
        'TAS5706TwoWay
        '
        Me.TAS5706TwoWay.Name = "TAS5706TwoWay"
        Me.TAS5706TwoWay.Size = New System.Drawing.Size(210, 22)
        Me.TAS5706TwoWay.Text = "2-way"
        '
        'TAS5706StereoPlusSub
        '
        Me.TAS5706StereoPlusSub.Name = "TAS5706StereoPlusSub"
        Me.TAS5706StereoPlusSub.Size = New System.Drawing.Size(210, 22)
        Me.TAS5706StereoPlusSub.Text = "2.1 (stereo plus sub)"
        '
        'TAS5706ThreeWay
        '
        Me.TAS5706ThreeWay.Name = "TAS5706ThreeWay"
        Me.TAS5706ThreeWay.Size = New System.Drawing.Size(210, 22)
        Me.TAS5706ThreeWay.Text = "3-way"
        '
        'CS4245MenuItem
        '
        Me.CS4245MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CS4245Stereo, Me.CS4245TwoWay, Me.CS4245StereoPlusSub, Me.CS4245ThreeWay})
        Me.CS4245MenuItem.Name = "CS4245MenuItem"
        Me.CS4245MenuItem.Size = New System.Drawing.Size(122, 22)
        Me.CS4245MenuItem.Text = "CS4245"
        '
        'CS4245Stereo
        '
        Me.CS4245Stereo.Name = "CS4245Stereo"
        Me.CS4245Stereo.Size = New System.Drawing.Size(210, 22)
        Me.CS4245Stereo.Text = "Fullrange with EQ (stereo)"
        '
        'CS4245TwoWay
        '
        Me.CS4245TwoWay.Name = "CS4245TwoWay"
        Me.CS4245TwoWay.Size = New System.Drawing.Size(210, 22)
        Me.CS4245TwoWay.Text = "2-way"
        '
        'CS4245StereoPlusSub
        '
        Me.CS4245StereoPlusSub.Name = "CS4245StereoPlusSub"
        Me.CS4245StereoPlusSub.Size = New System.Drawing.Size(210, 22)
        Me.CS4245StereoPlusSub.Text = "2.1 (stereo + sub)"
        '
        'CS4245ThreeWay
        '
        Me.CS4245ThreeWay.Name = "CS4245ThreeWay"
        Me.CS4245ThreeWay.Size = New System.Drawing.Size(210, 22)
        Me.CS4245ThreeWay.Text = "3-way"
        '
        'AD1953MenuItem
        '
        Me.AD1953MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AD1953Stereo, Me.AD1953TwoWay, Me.AD1953StereoPlusSub, Me.AD1953ThreeWay})
        Me.AD1953MenuItem.Name = "AD1953MenuItem"
        Me.AD1953MenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AD1953MenuItem.Text = "AD1953"
        '
        'AD1953Stereo
        '
        Me.AD1953Stereo.Name = "AD1953Stereo"
        Me.AD1953Stereo.Size = New System.Drawing.Size(210, 22)
        Me.AD1953Stereo.Text = "Fullrange with EQ (stereo)"
        '
        'AD1953TwoWay
        '
        Me.AD1953TwoWay.Name = "AD1953TwoWay"
        Me.AD1953TwoWay.Size = New System.Drawing.Size(210, 22)
        Me.AD1953TwoWay.Text = "2-way"
        '
        'AD1953StereoPlusSub
        '
        Me.AD1953StereoPlusSub.Name = "AD1953StereoPlusSub"
        Me.AD1953StereoPlusSub.Size = New System.Drawing.Size(210, 22)
        Me.AD1953StereoPlusSub.Text = "2.1 (stereo + sub)"
        '
        'AD1953ThreeWay
        '
        Me.AD1953ThreeWay.Name = "AD1953ThreeWay"
        Me.AD1953ThreeWay.Size = New System.Drawing.Size(210, 22)
        Me.AD1953ThreeWay.Text = "3-way"
        '
        'I2CDebugToolStripMenuItem
        '
        Me.I2CDebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.I2CDebug_MenuItem1, Me.Toggle_Blocks, Me.WriteMemory_MenuItem1, Me.Measurement_MenuItem1})
        Me.I2CDebugToolStripMenuItem.Name = "I2CDebugToolStripMenuItem"
        Me.I2CDebugToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.I2CDebugToolStripMenuItem.Text = "Tools"
        '
        'I2CDebug_MenuItem1
        '
        Me.I2CDebug_MenuItem1.Name = "I2CDebug_MenuItem1"
        Me.I2CDebug_MenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.I2CDebug_MenuItem1.Text = "I2C Debug"
        '
        'Toggle_Blocks
        '
        Me.Toggle_Blocks.Name = "Toggle_Blocks"
        Me.Toggle_Blocks.Size = New System.Drawing.Size(225, 22)
        Me.Toggle_Blocks.Text = "Toggle Amp Memory Blocks"
        '
        'WriteMemory_MenuItem1
        '
        Me.WriteMemory_MenuItem1.Name = "WriteMemory_MenuItem1"
        Me.WriteMemory_MenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.WriteMemory_MenuItem1.Text = "Save to Amp Memory Block"
        '
        'Measurement_MenuItem1
        '
        Me.Measurement_MenuItem1.Name = "Measurement_MenuItem1"
        Me.Measurement_MenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.Measurement_MenuItem1.Text = "Measurement Setup"
        '
        'Setup
        '
        Me.Setup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorSchemeToolStripMenuItem, Me.Resolution_and_Range})
        Me.Setup.Name = "Setup"
        Me.Setup.Size = New System.Drawing.Size(49, 20)
        Me.Setup.Text = "Setup"
        '
        'ColorSchemeToolStripMenuItem
        '
        Me.ColorSchemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResistorColorCodeToolStripMenuItem, Me.SubduedColorCodeToolStripMenuItem, Me.TackyToolStripMenuItem, Me.RandomToolStripMenuItem, Me.PersimmonToolStripMenuItem, Me.FigToolStripMenuItem, Me.AquaTransparentToolStripMenuItem})
        Me.ColorSchemeToolStripMenuItem.Name = "ColorSchemeToolStripMenuItem"
        Me.ColorSchemeToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ColorSchemeToolStripMenuItem.Text = "Color Scheme (not implemented yet)"
        '
        'ResistorColorCodeToolStripMenuItem
        '
        Me.ResistorColorCodeToolStripMenuItem.Name = "ResistorColorCodeToolStripMenuItem"
        Me.ResistorColorCodeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ResistorColorCodeToolStripMenuItem.Text = "Resistor Color Code"
        '
        'SubduedColorCodeToolStripMenuItem
        '
        Me.SubduedColorCodeToolStripMenuItem.Name = "SubduedColorCodeToolStripMenuItem"
        Me.SubduedColorCodeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SubduedColorCodeToolStripMenuItem.Text = "Subdued Color Code"
        '
        'TackyToolStripMenuItem
        '
        Me.TackyToolStripMenuItem.Name = "TackyToolStripMenuItem"
        Me.TackyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.TackyToolStripMenuItem.Text = "Tacky"
        '
        'RandomToolStripMenuItem
        '
        Me.RandomToolStripMenuItem.Name = "RandomToolStripMenuItem"
        Me.RandomToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.RandomToolStripMenuItem.Text = "Random"
        '
        'PersimmonToolStripMenuItem
        '
        Me.PersimmonToolStripMenuItem.Name = "PersimmonToolStripMenuItem"
        Me.PersimmonToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PersimmonToolStripMenuItem.Text = "Persimmon"
        '
        'FigToolStripMenuItem
        '
        Me.FigToolStripMenuItem.Name = "FigToolStripMenuItem"
        Me.FigToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.FigToolStripMenuItem.Text = "Fig"
        '
        'AquaTransparentToolStripMenuItem
        '
        Me.AquaTransparentToolStripMenuItem.Name = "AquaTransparentToolStripMenuItem"
        Me.AquaTransparentToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AquaTransparentToolStripMenuItem.Text = "Aqua (Transparent)"
        '
        'Resolution_and_Range
        '
        Me.Resolution_and_Range.Name = "Resolution_and_Range"
        Me.Resolution_and_Range.Size = New System.Drawing.Size(270, 22)
        Me.Resolution_and_Range.Text = "Resolution and Range Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.AudioDevelopersRoadmapToolStripMenuItem, Me.TutorialToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'AudioDevelopersRoadmapToolStripMenuItem
        '
        Me.AudioDevelopersRoadmapToolStripMenuItem.Name = "AudioDevelopersRoadmapToolStripMenuItem"
        Me.AudioDevelopersRoadmapToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AudioDevelopersRoadmapToolStripMenuItem.Text = "Plateamp Roadmap"
        '
        'TutorialToolStripMenuItem
        '
        Me.TutorialToolStripMenuItem.Name = "TutorialToolStripMenuItem"
        Me.TutorialToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TutorialToolStripMenuItem.Text = "Tutorial"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenProjectToolStripMenuItem, Me.SaveProjectToolStripMenuItem, Me.OpenTweeterToolStripMenuItem, Me.OpToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenProjectToolStripMenuItem
        '
        Me.OpenProjectToolStripMenuItem.Name = "OpenProjectToolStripMenuItem"
        Me.OpenProjectToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpenProjectToolStripMenuItem.Text = "Open Project"
        '
        'SaveProjectToolStripMenuItem
        '
        Me.SaveProjectToolStripMenuItem.Name = "SaveProjectToolStripMenuItem"
        Me.SaveProjectToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SaveProjectToolStripMenuItem.Text = "Save Project"
        '
        'OpenTweeterToolStripMenuItem
        '
        Me.OpenTweeterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TweeterToolStripMenuItem, Me.MidrangeToolStripMenuItem, Me.WooferToolStripMenuItem})
        Me.OpenTweeterToolStripMenuItem.Name = "OpenTweeterToolStripMenuItem"
        Me.OpenTweeterToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpenTweeterToolStripMenuItem.Text = "Load Driver Data"
        '
        'TweeterToolStripMenuItem
        '
        Me.TweeterToolStripMenuItem.Name = "TweeterToolStripMenuItem"
        Me.TweeterToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.TweeterToolStripMenuItem.Text = "Tweeter"
        '
        'MidrangeToolStripMenuItem
        '
        Me.MidrangeToolStripMenuItem.Name = "MidrangeToolStripMenuItem"
        Me.MidrangeToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.MidrangeToolStripMenuItem.Text = "Midrange"
        '
        'WooferToolStripMenuItem
        '
        Me.WooferToolStripMenuItem.Name = "WooferToolStripMenuItem"
        Me.WooferToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.WooferToolStripMenuItem.Text = "Woofer"
        '
        'OpToolStripMenuItem
        '
        Me.OpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bank1ToolStripMenuItem, Me.Bank2ToolStripMenuItem})
        Me.OpToolStripMenuItem.Name = "OpToolStripMenuItem"
        Me.OpToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpToolStripMenuItem.Text = "Save Data to Board"
        '
        'Bank1ToolStripMenuItem
        '
        Me.Bank1ToolStripMenuItem.Name = "Bank1ToolStripMenuItem"
        Me.Bank1ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.Bank1ToolStripMenuItem.Text = "into Bank 1"
        '
        'Bank2ToolStripMenuItem
        '
        Me.Bank2ToolStripMenuItem.Name = "Bank2ToolStripMenuItem"
        Me.Bank2ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.Bank2ToolStripMenuItem.Text = "into Bank 2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem2.Text = "Load Response File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'TargetToolStripMenuItem
        '
        Me.TargetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAS3004ToolStripMenuItem, Me.TAS3103ToolStripMenuItem, Me.TAS5706ToolStripMenuItem, Me.CS4245ToolStripMenuItem, Me.STA32XToolStripMenuItem, Me.AD1975ToolStripMenuItem, Me.CustomSetupToolStripMenuItem})
        Me.TargetToolStripMenuItem.Name = "TargetToolStripMenuItem"
        Me.TargetToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.TargetToolStripMenuItem.Text = "Product Selection"
        '
        'TAS3004ToolStripMenuItem
        '
        Me.TAS3004ToolStripMenuItem.CheckOnClick = True
        Me.TAS3004ToolStripMenuItem.Name = "TAS3004ToolStripMenuItem"
        Me.TAS3004ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TAS3004ToolStripMenuItem.Text = "BCPA (TAS3004)"
        '
        'TAS3103ToolStripMenuItem
        '
        Me.TAS3103ToolStripMenuItem.Name = "TAS3103ToolStripMenuItem"
        Me.TAS3103ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TAS3103ToolStripMenuItem.Text = "TAS3103"
        '
        'TAS5706ToolStripMenuItem
        '
        Me.TAS5706ToolStripMenuItem.Name = "TAS5706ToolStripMenuItem"
        Me.TAS5706ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TAS5706ToolStripMenuItem.Text = "TAS5706"
        '
        'CS4245ToolStripMenuItem
        '
        Me.CS4245ToolStripMenuItem.Name = "CS4245ToolStripMenuItem"
        Me.CS4245ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CS4245ToolStripMenuItem.Text = "CS4245"
        '
        'STA32XToolStripMenuItem
        '
        Me.STA32XToolStripMenuItem.Name = "STA32XToolStripMenuItem"
        Me.STA32XToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.STA32XToolStripMenuItem.Text = "Talteren amp"
        '
        'AD1975ToolStripMenuItem
        '
        Me.AD1975ToolStripMenuItem.Name = "AD1975ToolStripMenuItem"
        Me.AD1975ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.AD1975ToolStripMenuItem.Text = "AD1954"
        '
        'CustomSetupToolStripMenuItem
        '
        Me.CustomSetupToolStripMenuItem.Name = "CustomSetupToolStripMenuItem"
        Me.CustomSetupToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CustomSetupToolStripMenuItem.Text = "Custom setup"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleDriverToolStripMenuItem, Me.TwowayToolStripMenuItem, Me.ThreewayToolStripMenuItem, Me.CustomToolStripMenuItem, Me.DriverOffsetsToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(83, 20)
        Me.ToolStripMenuItem1.Text = "Driver Setup"
        '
        'SingleDriverToolStripMenuItem
        '
        Me.SingleDriverToolStripMenuItem.CheckOnClick = True
        Me.SingleDriverToolStripMenuItem.Name = "SingleDriverToolStripMenuItem"
        Me.SingleDriverToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SingleDriverToolStripMenuItem.Text = "Single Driver"
        '
        'TwowayToolStripMenuItem
        '
        Me.TwowayToolStripMenuItem.Checked = True
        Me.TwowayToolStripMenuItem.CheckOnClick = True
        Me.TwowayToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TwowayToolStripMenuItem.Name = "TwowayToolStripMenuItem"
        Me.TwowayToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.TwowayToolStripMenuItem.Text = "Two-way"
        '
        'ThreewayToolStripMenuItem
        '
        Me.ThreewayToolStripMenuItem.Name = "ThreewayToolStripMenuItem"
        Me.ThreewayToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ThreewayToolStripMenuItem.Text = "Three-way"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CustomToolStripMenuItem.Text = "Custom"
        '
        'DriverOffsetsToolStripMenuItem
        '
        Me.DriverOffsetsToolStripMenuItem.Name = "DriverOffsetsToolStripMenuItem"
        Me.DriverOffsetsToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DriverOffsetsToolStripMenuItem.Text = "Driver offsets"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WriteRegisterToolStripMenuItem, Me.ReadRegisterToolStripMenuItem, Me.WriteMemoryToolStripMenuItem, Me.ReadMemoryToolStripMenuItem})
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.ShowShortcutKeys = False
        Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.DebugToolStripMenuItem.Text = "I2C Debug"
        '
        'WriteRegisterToolStripMenuItem
        '
        Me.WriteRegisterToolStripMenuItem.Name = "WriteRegisterToolStripMenuItem"
        Me.WriteRegisterToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.WriteRegisterToolStripMenuItem.Text = "Echo Test"
        '
        'ReadRegisterToolStripMenuItem
        '
        Me.ReadRegisterToolStripMenuItem.Name = "ReadRegisterToolStripMenuItem"
        Me.ReadRegisterToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ReadRegisterToolStripMenuItem.Text = "I2C Debug"
        '
        'WriteMemoryToolStripMenuItem
        '
        Me.WriteMemoryToolStripMenuItem.Name = "WriteMemoryToolStripMenuItem"
        Me.WriteMemoryToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.WriteMemoryToolStripMenuItem.Text = "Write memory"
        '
        'ReadMemoryToolStripMenuItem
        '
        Me.ReadMemoryToolStripMenuItem.Name = "ReadMemoryToolStripMenuItem"
        Me.ReadMemoryToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ReadMemoryToolStripMenuItem.Text = "Read memory"
        '
        'HintsToolStripMenuItem
        '
        Me.HintsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.VersionsAndRoadmapToolStripMenuItem, Me.InstructionsToolStripMenuItem})
        Me.HintsToolStripMenuItem.Name = "HintsToolStripMenuItem"
        Me.HintsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HintsToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'VersionsAndRoadmapToolStripMenuItem
        '
        Me.VersionsAndRoadmapToolStripMenuItem.Name = "VersionsAndRoadmapToolStripMenuItem"
        Me.VersionsAndRoadmapToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.VersionsAndRoadmapToolStripMenuItem.Text = "Versions and Roadmap"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.InstructionsToolStripMenuItem.Text = "Instructions"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(228, 180)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(96, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Response File"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(29, 180)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(77, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Project File"
        '
        'TweeterBox
        '
        Me.TweeterBox.Location = New System.Drawing.Point(349, 50)
        Me.TweeterBox.Name = "TweeterBox"
        Me.TweeterBox.Size = New System.Drawing.Size(104, 20)
        Me.TweeterBox.TabIndex = 10
        '
        'MidBox
        '
        Me.MidBox.Location = New System.Drawing.Point(349, 96)
        Me.MidBox.Name = "MidBox"
        Me.MidBox.Size = New System.Drawing.Size(104, 20)
        Me.MidBox.TabIndex = 11
        Me.MidBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WooferBox
        '
        Me.WooferBox.Location = New System.Drawing.Point(349, 139)
        Me.WooferBox.Name = "WooferBox"
        Me.WooferBox.Size = New System.Drawing.Size(104, 20)
        Me.WooferBox.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(349, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 51)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Design Crossover/EQ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Tweeterlabel
        '
        Me.Tweeterlabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tweeterlabel.Location = New System.Drawing.Point(370, 72)
        Me.Tweeterlabel.Name = "Tweeterlabel"
        Me.Tweeterlabel.Size = New System.Drawing.Size(60, 13)
        Me.Tweeterlabel.TabIndex = 14
        Me.Tweeterlabel.Text = "Tweeter"
        Me.Tweeterlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Midlabel
        '
        Me.Midlabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Midlabel.Location = New System.Drawing.Point(370, 119)
        Me.Midlabel.Name = "Midlabel"
        Me.Midlabel.Size = New System.Drawing.Size(60, 13)
        Me.Midlabel.TabIndex = 15
        Me.Midlabel.Text = "Mid"
        Me.Midlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wooferlabel
        '
        Me.Wooferlabel.Location = New System.Drawing.Point(370, 162)
        Me.Wooferlabel.Name = "Wooferlabel"
        Me.Wooferlabel.Size = New System.Drawing.Size(60, 13)
        Me.Wooferlabel.TabIndex = 16
        Me.Wooferlabel.Text = "Woofer"
        Me.Wooferlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.TAS3004
        Me.PictureBox2.InitialImage = My.Resources.Resources.TAS3004
        Me.PictureBox2.Location = New System.Drawing.Point(12, 45)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(194, 121)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(239, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 121)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(472, 255)
        Me.Controls.Add(Me.Wooferlabel)
        Me.Controls.Add(Me.Midlabel)
        Me.Controls.Add(Me.Tweeterlabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WooferBox)
        Me.Controls.Add(Me.MidBox)
        Me.Controls.Add(Me.TweeterBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "Biquad Crossover Designer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenTweeterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TargetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS3004ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS3103ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1975ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleDriverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwowayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreewayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TweeterBox As System.Windows.Forms.TextBox
    Friend WithEvents MidBox As System.Windows.Forms.TextBox
    Friend WithEvents WooferBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Tweeterlabel As System.Windows.Forms.Label
    Friend WithEvents Midlabel As System.Windows.Forms.Label
    Friend WithEvents Wooferlabel As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bank1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bank2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TweeterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MidrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WooferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DriverOffsetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionsAndRoadmapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenProjectToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveProjectToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDataToBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntoBank1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntoBank2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadResponseFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DSP_ConfigurationMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS3004MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1953MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents I2CDebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents I2CDebug_MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteMemory_MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Measurement_MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioDevelopersRoadmapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDriverDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Setup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorSchemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResistorColorCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubduedColorCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TackyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RandomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersimmonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AquaTransparentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Resolution_and_Range As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toggle_Blocks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS3004Stereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS3004TwoWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XStereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XTwoWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XStereoPlusSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XThreeWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706Stereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706TwoWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706StereoPlusSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAS5706ThreeWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245Stereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245TwoWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245StereoPlusSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CS4245ThreeWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1953Stereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1953TwoWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1953StereoPlusSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD1953ThreeWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STA32XMono As System.Windows.Forms.ToolStripMenuItem
End Class
