Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.1.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoloadAtClose() As Boolean
            Get
                Return CType(Me("AutoloadAtClose"),Boolean)
            End Get
            Set
                Me("AutoloadAtClose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000, 700")>  _
        Public Property WinSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WinSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("WinSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10, 10")>  _
        Public Property WinPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("WinPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("WinPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property ToolStripImgScalingSize() As Integer
            Get
                Return CType(Me("ToolStripImgScalingSize"),Integer)
            End Get
            Set
                Me("ToolStripImgScalingSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGray")>  _
        Public Property ToolStripBGColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("ToolStripBGColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ToolStripBGColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToolstripPositions() As Global.System.Data.DataTable
            Get
                Return CType(Me("ToolstripPositions"),Global.System.Data.DataTable)
            End Get
            Set
                Me("ToolstripPositions") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")>  _
        Public Property ColTSPanelBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColTSPanelBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColTSPanelBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")>  _
        Public Property ColPanleBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColPanleBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColPanleBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property ColMainTextFG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColMainTextFG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColMainTextFG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")>  _
        Public Property ColMainBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColMainBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColMainBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GradientActiveCaption")>  _
        Public Property ColTSHighlight() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColTSHighlight"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColTSHighlight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property KillCBMDebugInstancesStartup() As Boolean
            Get
                Return CType(Me("KillCBMDebugInstancesStartup"),Boolean)
            End Get
            Set
                Me("KillCBMDebugInstancesStartup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LogLevel() As Integer
            Get
                Return CType(Me("LogLevel"),Integer)
            End Get
            Set
                Me("LogLevel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlLight")>  _
        Public Property ColVHDTextBoxBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColVHDTextBoxBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColVHDTextBoxBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property ColVHDTextBoxFG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColVHDTextBoxFG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColVHDTextBoxFG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")>  _
        Public Property ColButtonBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColButtonBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColButtonBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Courier New, 9.75pt")>  _
        Public Property FontTextBox() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontTextBox"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontTextBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")>  _
        Public Property ColNotesTextBoxBG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColNotesTextBoxBG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColNotesTextBoxBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property ColNotesTextBoxFG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColNotesTextBoxFG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColNotesTextBoxFG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Notes() As String
            Get
                Return CType(Me("Notes"),String)
            End Get
            Set
                Me("Notes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")>  _
        Public Property ColNotesHighlight() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColNotesHighlight"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColNotesHighlight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1, 1, 1")>  _
        Public Property ColNotesHighlightFG() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColNotesHighlightFG"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColNotesHighlightFG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Windows\System32\calc.exe")>  _
        Public Property FileCalculator() As String
            Get
                Return CType(Me("FileCalculator"),String)
            End Get
            Set
                Me("FileCalculator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuppressC64dAtStartup() As Boolean
            Get
                Return CType(Me("SuppressC64dAtStartup"),Boolean)
            End Get
            Set
                Me("SuppressC64dAtStartup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Disassembly view:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Mouse Click on memory address"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Add/remove breakpoint"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "` (~ tilde key)"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Add/remove breakpoint"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow Up/Down"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll code one instruction up/down"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Page Up/Page Down or Shift+Arrow Up/Shift+Arrow Down"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll code by $100 bytes up/down"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Space"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Toggle tracking of code display by current PC"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Enter"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Enter code editing mode (assemble)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "[ or ]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll code one byte up/down"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow Left/Right"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "If not editing code: follow code jumps and branches using"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Right-Arrow key, and move back with Left-Arrow key. When "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "argument is a memory address then Memory Dump view will be "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "scrolled to that address.If editing code and hex values"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "visible: change edited hex value"&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "CTRL+G <addr>  "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move cursor to specific address (f.e. CTRL+G EA31)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "CTRL+J"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "JMP to current cursor's address (change CPU PC)")>  _
        Public Property VHDAssembly() As String
            Get
                Return CType(Me("VHDAssembly"),String)
            End Get
            Set
                Me("VHDAssembly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("VIC Display screen:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "The VIC Display screen is like an X-Ray for the VIC chip. Whole frame is recorded"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "and you can access state of VIC and CPU for each cycle of the frame. It can "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "be activated by Ctrl+Shift+F5. VIC Display renders exact state of VIC for "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "selected cycle. As you know, a lot of effects are using tricks of the VIC chip, "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "so it will not show the C64 screen in its entirety, as it is not meant to. "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "It will always show a screen how it would be rendered for selected cycle of "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the VIC chip."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can just move mouse cursor over the VIC Display frame and see how VIC"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "registers impact rendering of the C64 screen. Note that status of CPU registers"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "and VIC state view is marked in light-red color background, this is to indicate"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "that state is locked and shows selected raster cycle. The disassembly code is moved to "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the place where raster beam was executing code in the frame. Space bar changes "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "disassembly code lock. Also, when you move the cursor over VIC Display, the memory dump"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "view cursor points to address which is under mouse cursor."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "When you click on the VIC Display you can lock cursor and then move it with keyboard "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "arrow keys, holding Shift will increase the step. You can unlock the cursor by pressing"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Space Bar or by Mouse-Clicking on locked cursor."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "There are buttons to control the VIC Display, you can see what are current values "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "of VIC bank, screen, bitmap etc. and you can force and change them by clicking on "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "values: green color means it is a current state for selected cycle, red is when you "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "forced the selection. Do not forget, that if you select something making it red, then "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the VIC Display will show your selection, not what is currently going on on the screen."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Scroll"" will switch if VIC scroll register should be applied to VIC Display "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "position. When code is opening side borders then applying the scroll register may make"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the display jump a lot, so you can select if you need this behaviour."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Bad Line"" shows a bad line condition when text is red, switching it on will "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "display lines that are in bad line condition.  "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Border"" changes if side border should be shown. It has three states: no border,"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "viewable area with border, full frame scan."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Grid"" changes if a grid should be displayed."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Sprites"" changes if sprites graphics should be rendered in the VIC Display."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Frames"" changes if frames around sprites should be visible."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Button ""Break"" adds VIC raster breakpoint, the text is in red when a selected line has "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "already the breakpoint set."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "The ""Show PC for"" informs in which auto-scroll code disassembly mode we are, you can "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "click on the mode and change it to other mode (Raster / Screen / Bitmap / Colour)."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "VIC Display records state of VIC each cycle in the frame and with the mouse cursor you"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "can see what is in the frame. The X key changes what we ""look"" at: where was the code "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "in a given cycle (Raster mode) or where the code saved the pixel in memory (Raster / "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Screen / Bitmap / Colour). For Screen / Bitmap / Colour modes the memory"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "view under C64 screen will be moved to address that holds the value at cursor."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can Right-Click on C64 Screen in right top to replace it to a zoomed raster view. "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Keys that you can use in this view are:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow keys"&Global.Microsoft.VisualBasic.ChrW(10)& _
            Global.Microsoft.VisualBasic.ChrW(9)&"Move locked cursor"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+Arrow keys"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move locked cursor in large steps"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "` (~ tilde key)"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Toggle VIC raster breakpoint"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "L"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Lock/Unlock mouse cursor"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Space Bar"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Lock/Unlock Disassemble auto-scroll code"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "X"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select next auto-scroll code mode"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "R"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select auto-scroll code to Raster"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "S"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select auto-scroll code to Screen (Text)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "B"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select auto-scroll code to Bitmap"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "C"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select auto-scroll code to Colour")>  _
        Public Property VHDVicDisplay() As String
            Get
                Return CType(Me("VHDVicDisplay"),String)
            End Get
            Set
                Me("VHDVicDisplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("VIC Editor screen:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "The VIC Editor screen is for displaying and editing graphics in real time. All painting"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "is done in a live C64 emulation and is immediately reflected in C64 RAM and VIC chip."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Layers window shows available layers, default layers are:"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- Unrestricted: you can paint on this layer in so-called hires unrestricted mode, thus "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  using C64 colors without any limits"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- Sprites: this layer is used for painting on all visible sprites in this frame. These "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  are virtual sprites, so in particular de-multiplexed sprites. Note, that displaying "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  of virtual sprites from this layer is not implemented yet, thus the ""V"" button changes "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  only if you can paint on this layer. However, you can see these sprites as they are "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  rendered in the C64 Screen, so actually you can paint on them and see changes."&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- C64 Sprites: these are sprites that are in a raster line under cursor, just the same"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  like in VIC Display view."&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- Display: this is the same VIC Display which works exactly the same way, thus exact "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  state of VIC for selected cycle under cursor is rendered."&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- C64 Screen: this is the C64 Screen as it was rendered by VIC, note that if emulation "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  is paused, then painting on this layer will not have immediate affect - the VIC must "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  render the screen first to have changes visible."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "There are ""V"" buttons near layers names, these set visibility of the layer. "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can select the layer by clicking on it:"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "When layer is selected, all painting is done on that selected layer, even if it is "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "not visible. "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "When no layer is selected, then painting is made from top-to-bottom, it is driven to "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "a layer that has higher priority first, that is visible and has a pixel under "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "selected x/y mouse position which is inside that layer (for example if there are no "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "sprites under mouse cursor, then sprites layer will be skipped and painting will be "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "done on C64 bitmap)."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Painting depends on selected mode. In all modes you are free to paint, however if you "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "exceed available number of colors the painting will be blocked. To un-block and force"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "color replace you can hold Ctrl key  (this can be configured in Settings). "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "The replacement color will be selected and it will be replaced: "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- in Hires Bitmap this will be color under cursor in 8x8 char,"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- in Multi-Color Bitmap this will be color that is less-used in 8x8 char (has least "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  number of pixels),"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "- on Sprite this will always be individual sprite color ($D027+)."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Painting with RMB On Sprite will always use background color ($D021)."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can paint in dither mode by holding Alt key: pixel colors are alternating between "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "LMB and RMB. When you paint first pixel, a dithering grid will be created, and by "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "holding Alt key this grid will be used for painting. The dithering grid will be reset "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "when you release the Alt key."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Sprite window shows current selected sprite. You can lock selected sprite by clicking "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "mouse on sprite with Ctrl+Shift. Then you can select color to use for paiting by clicking "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "on the color in Sprite window or by pressing (0, Shift+1, Shift+2, Shift+3). "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "To change locked color just select a new color from palette, this will replace "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the color of locked Sprite. Note that $D021, $D025 and $D026 are shared with other "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "sprites. If you not select color in Sprite window, then painting on Sprite will try "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "to use selected color from the Palette, if color is not in available colors then the"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "painting will be blocked and to un-block and force color replace use the Ctrl key."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can change multicolor, horizontal or vertical stretch by clicking buttons."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can change positions of Sprites the same way, just lock/select a Sprite"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "by pressing Ctrl+Shift+Mouse Click on that sprite, and then use Arrow Keys"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "to move that selected sprite (Arrow Key Left/Right/Up/Down)."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Note, that changing colors, positions and settings of Sprites is quasi-intelligent: "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "in current frame's code that was run, places of LDA/LDX/LDY and STA/STX/STY pairs "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "are found for sprite colors or positions and values of LDA's are replaced based on "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "current raster position. Thus, you can write your own display and colors multiplexer "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "code, run it and when you change colors of sprites the code in C64 RAM will be replaced "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "accordingly, even if you use Sprite multiplexing."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Charset window shows current charset, you can select char and use it for painting in"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "text modes."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "It is possible to import PNG and convert it to current mode, hires/multicolor bitmap"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "and hires text modes are supported. PNG must have resolution of 320x200 or 384x272. "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Colors are matched to nearest C64 colors (nearest neighbour). For bitmap modes colors"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "in 8x8 are set based on most used color values in 8x8, thus first a color that has"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "largest number of occurrences in 8x8 char is found and it is replaced for converting"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "in that 8x8 char, then in multicolor the another one, etc. If sprites are present in "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the screen, colors are matched to colors selected in the sprite and pixels are converted, "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "note that no automatic color replacing is possible at this moment. The 384x272 resolution "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "includes also borders, so if you have sprites in side border the pixels will be "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "converted accordingly."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Note, that a workflow with sprites is that you should have some init PRG procedure that"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "sets position of sprites. The converter is quasi-intelligent, thus is trying to find"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "places of LDA/STA for colors in the current frame. "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can also import KLA (Bitmap Multi-Color), ART (Bitmap Hires), DD (Bitmap Hires) and"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "export to KLA, ART or raw text depending on selected mode."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Zooming and panning of the canvas is performed using mouse, you can use Mouse Scroll"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "for zooming and hold Space Bar for panning. Also, you can Mouse Right-Click on Preview"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Window to quickly move the painting area to selected position. When you zoom-in deeply"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "then numbers such as pixel addresses and values will be also shown."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "VIC Editor keys: (LMB=left mouse button, RMB=right mouse button)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "LMB, RMB"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Paint using selected color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Alt+LMB, Alt+RMB"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Paint dither"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+LMB or Ctrl+RMB "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Force painting / replace color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+LMB"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Get color at cursor as LMB color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+LMB"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Get color at cursor as RMB color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "X"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Exchange LMB/RMB colors"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "0"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Set LMB color from $D021 color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+0"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Get color at cursor as background ($D021) color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "RMB on Preview Window"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move display"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Space Bar (hold in main display)"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move display"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Mouse Scroll"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Zoom in/out the canvas"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+Mouse Scroll"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Quickly zoom in/out the canvas"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "[ or ]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select Circle Brush size"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+[ or Ctrl+] "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select Rectangle Brush size"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "/"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Change Preview Window scale"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "'"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show cursor pointer in Preview Window"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "` (tilde key)"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select next visible layer"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "12345678QWERTYUI"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select color"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Shift+1, Shift+2, Shift+3"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select sprite painting color num ($D025, $D027+, $D026)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "F"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide all windows"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "D"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide preview window"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "P"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide colors palette"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "C"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide character set window"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "S"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide sprite window"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "L"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide layers window"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+G"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Show/hide sprite frames"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Shift+Mouse Click"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Lock/Select sprite"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow Left/Right/Up/Down"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move selected sprite"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Backspace"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Clear screen"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Z"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Undo"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Shift+Z"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Redo"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+S"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Save image in VIC Editor (*.vce) format"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+O"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Load/Import image (vce, png, kla, art, dd)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Shift+E"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Export image to kla/art/raw text"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "ESCAPE"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Back to C64 Debugger")>  _
        Public Property VHDVicEditor() As String
            Get
                Return CType(Me("VHDVicEditor"),String)
            End Get
            Set
                Me("VHDVicEditor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Monitor screen:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can use these instructions in code monitor:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "HELP"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "shows help"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "DEVICE C / D / 8"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "set current device (C64/Disk/Disk)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "F <from address> <to address> <value>"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "fill memory with value"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "C <from address> <to address> <destination address>"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "compare memory with memory"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "H <from address> <to address> <value> [<value> ...]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "compare memory with values"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "T <from address> <to address> <destination address>"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "copy memory"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "L [PRG] [from address] [file name]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "load memory (with option from PRG file)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "S [PRG] <from address> <to address> [file name]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "save memory (with option as PRG file)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "D [NH] <from address> <to address> [file name]"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "disassemble memory (with option NH without hex codes)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "G <address>"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "jmp to address")>  _
        Public Property VHDMonitor() As String
            Get
                Return CType(Me("VHDMonitor"),String)
            End Get
            Set
                Me("VHDMonitor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AdditionalClArgs() As String
            Get
                Return CType(Me("AdditionalClArgs"),String)
            End Get
            Set
                Me("AdditionalClArgs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FTPuseAltDomain() As Boolean
            Get
                Return CType(Me("FTPuseAltDomain"),Boolean)
            End Get
            Set
                Me("FTPuseAltDomain") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.1.50")>  _
        Public Property FTPAltDomain() As String
            Get
                Return CType(Me("FTPAltDomain"),String)
            End Get
            Set
                Me("FTPAltDomain") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckUpdatesAtStart() As Boolean
            Get
                Return CType(Me("CheckUpdatesAtStart"),Boolean)
            End Get
            Set
                Me("CheckUpdatesAtStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MuteOnPause() As Boolean
            Get
                Return CType(Me("MuteOnPause"),Boolean)
            End Get
            Set
                Me("MuteOnPause") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoTidyToolstrips() As Boolean
            Get
                Return CType(Me("AutoTidyToolstrips"),Boolean)
            End Get
            Set
                Me("AutoTidyToolstrips") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property SettsPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("SettsPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("SettsPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("661, 482")>  _
        Public Property SettsSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("SettsSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("SettsSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property KeyDownWait() As Integer
            Get
                Return CType(Me("KeyDownWait"),Integer)
            End Get
            Set
                Me("KeyDownWait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property SetParentWait() As Integer
            Get
                Return CType(Me("SetParentWait"),Integer)
            End Get
            Set
                Me("SetParentWait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property ShowWindowWait() As Integer
            Get
                Return CType(Me("ShowWindowWait"),Integer)
            End Get
            Set
                Me("ShowWindowWait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data dump view:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Mouse Click on hex value"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Select hex value"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Double Mouse Click on hex value"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll disassemble view to selected address"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow keys"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move editing cursor"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Page Up/Page Down or Shift+Arrow Up/Shift+Arrow Down"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll code by $100 bytes up/down"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Enter or 0-9 or A-F"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Start editing value"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+Mouse Click"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Scroll Disassembly to code address that stored that value"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Alt+Shift"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Change CBM charset"&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+K"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Change colour mode on/off for sprites/characters"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+G <addr>"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move cursor to specific address (f.e. CTRL+G 0400)"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Ctrl+V"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Paste hex codes from clipboard into memory. Simple separators are"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "parsed, also the text can contain addresses as 4 hex digits")>  _
        Public Property VHDData() As String
            Get
                Return CType(Me("VHDData"),String)
            End Get
            Set
                Me("VHDData") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Memory map view:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Memory map shows current values of memory cells. Ctrl+M switches bank to"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "RAM. Each memory cell value is mapped into RGB or Gray or None. In RGB mode "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "red are values from 0 to 85, green are values from 85 to 170 and blue are "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "values from 170 to 255. In Gray mode all values are mapped into grayscale"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "colors."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Memory access:"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  white shows current PC"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  blue  marks read access"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "  red   marks write access"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can change colours to ICU-standard (read marked by green) in Settings."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can Mouse Click inside memory map to scroll data dump view to a clicked "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "memory address. You can double Mouse Click to scroll disassemble view to a "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "memory address under cursor. You can Ctrl+Mouse Click to scroll Disassembly "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "to code address that stored value under cursor."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can zoom-in using mouse wheel and move around by holding right mouse click"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "(Windows, Linux, MacOS) or use mulitouch gestures such as pinch zoom and "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "scroll using two fingers (MacOS only). You can select desired control behaviour "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "in Settings.")>  _
        Public Property VHDMemory() As String
            Get
                Return CType(Me("VHDMemory"),String)
            End Get
            Set
                Me("VHDMemory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Breakpoints screen:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Breakpoint stops the execution of code depending on some state and situation."&Global.Microsoft.VisualBasic.ChrW(10)& _
            "In the Breakpoints screen (Ctrl + B) you can click using mouse, or Enter or"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Space key to enable or disable monitoring of selected type of the breakpoint."&Global.Microsoft.VisualBasic.ChrW(10)& _
            "New value can be added by selecting ""...."" either by moving the cursor with the "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "arrow keys or clicking using mouse. "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "These are possibilities:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "VIC / CIA / NMI - stops when selected interruption occurs"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "CPU PC - the code will stop as the processor will start to perform instruction "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "from selected address"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&"   "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "MEMORY - stops when there will be attempt to write to the memory of the set "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "value, for example: 4FFF <= 3F will stop code when there will be "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "attempt to write to the cells 4FFF value less or equal to 3F. To"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "break at any write access you can use <= FF"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&"   "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "RASTER - stops when raster reaches the set line value"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Breakpoints CPU type PC can also be set in the disassembler view by clicking"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "the mouse cursor on the address or by pressing the ` (tilde) key."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "The same applies to 1541 Drive breakpoints on right side of the screen."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Arrow keys"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Move around"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Enter or Spacebar"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Toggle value or start editing breakpoint"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "* Commodore 64 screen"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "All keys are mapped as original Commodore 64 keyboard. RUN+STOP is mapped to"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "ESC key. Left Control key is not mapped and reserved for keyboard shortcuts. "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Right Control is mapped into C64 Control key. RESTORE is not mapped, but you can change "&Global.Microsoft.VisualBasic.ChrW(10)& _
            "this in Settings. "&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "When joystick is turned on then you can control selected ports using arrow keys,"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "and right-alt as fire.")>  _
        Public Property VHDBreakpoints() As String
            Get
                Return CType(Me("VHDBreakpoints"),String)
            End Get
            Set
                Me("VHDBreakpoints") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Chips View:"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "SID state view"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "You can click waveforms to mute SID channels. Detected musical notes are"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "displayed, these are based on standard 440Hz A4 notation."&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "VIC state view"&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(10)& _
            "This view shows state of VIC registers. You can lock colors using Mouse Left Click,"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "or change them using Mouse Right Click, these will be reflected in previews like"&Global.Microsoft.VisualBasic.ChrW(10)& _
            "Memory Dump or VIC Display view.")>  _
        Public Property VHDChips() As String
            Get
                Return CType(Me("VHDChips"),String)
            End Get
            Set
                Me("VHDChips") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property MainSCSplitterDistPerc() As String
            Get
                Return CType(Me("MainSCSplitterDistPerc"),String)
            End Get
            Set
                Me("MainSCSplitterDistPerc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("254")>  _
        Public Property DocsSplitter() As String
            Get
                Return CType(Me("DocsSplitter"),String)
            End Get
            Set
                Me("DocsSplitter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gray")>  _
        Public Property colStatusBarText() As Global.System.Drawing.Color
            Get
                Return CType(Me("colStatusBarText"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colStatusBarText") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.C64DebuggerGUI.My.MySettings
            Get
                Return Global.C64DebuggerGUI.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
