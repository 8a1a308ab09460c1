' Holds the shared state of the Form1 window class. It declares control fields for the form's
' buttons, list boxes, text boxes, labels, picture boxes, panels, a timer, a web browser and a
' rich text box. It also declares a platform-invoke entry into the Unlha export of unlha32.dll,
' plus form-level variables and unsized Label and PictureBox arrays. Because the class is Partial,
' every Partial Form1 declaration in the project merges into one type, so each field here is
' reachable from all of them. Nothing here runs on its own: each field starts as Nothing, or zero
' for Integer, until some member assigns it.
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control field visible to the whole assembly. WithEvents lets a method bind
    ''' to the control's events through a Handles clause. Assigning a different control to such a
    ''' field moves those handlers from the old control to the new one. Renaming or removing a field
    ''' here breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Label485 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox Items are zero-based, and SelectedIndex is -1 while nothing is selected. Reading
    ''' Items(SelectedIndex) without checking for -1 first throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A Button raises Click for mouse and keyboard activation and for PerformClick. While its
    ''' Enabled property is False it raises neither, so setting Enabled to False keeps its Click
    ''' handlers from running.
    ''' </summary>
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Controls added to a Panel become its children: their Location is measured from the panel's
    ''' corner, not the form's. Hiding or disabling the panel hides or disables all of them
    ''' together.
    ''' </summary>
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label1246 As System.Windows.Forms.Label
    Friend WithEvents Label1245 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1211 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The WebBrowser loads pages asynchronously, so its Document is only complete once
    ''' DocumentCompleted has been raised. Code that reads page content right after calling Navigate
    ''' can see the previous page or none at all.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can touch these
    ''' controls and fields directly without Invoke. Ticks happen only while Enabled is True. A slow
    ''' handler delays the next tick rather than overlapping with it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The numeric suffixes of these Label fields follow neither declaration order nor any screen
    ''' position. Code that maps them to array slots must name each field explicitly, not assume
    ''' that Label78 through Label89 form an ordered run.
    ''' </summary>
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents Label1263 As System.Windows.Forms.Label
    Friend WithEvents Label1264 As System.Windows.Forms.Label
    Friend WithEvents Label1265 As System.Windows.Forms.Label
    Friend WithEvents Label1257 As System.Windows.Forms.Label
    Friend WithEvents Label1258 As System.Windows.Forms.Label
    Friend WithEvents Label1259 As System.Windows.Forms.Label
    Friend WithEvents Label1260 As System.Windows.Forms.Label
    Friend WithEvents Label1261 As System.Windows.Forms.Label
    Friend WithEvents Label1262 As System.Windows.Forms.Label
    Friend WithEvents Label1251 As System.Windows.Forms.Label
    Friend WithEvents Label1252 As System.Windows.Forms.Label
    Friend WithEvents Label1253 As System.Windows.Forms.Label
    Friend WithEvents Label1254 As System.Windows.Forms.Label
    Friend WithEvents Label1255 As System.Windows.Forms.Label
    Friend WithEvents Label1256 As System.Windows.Forms.Label
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents Label1247 As System.Windows.Forms.Label
    Friend WithEvents Label1248 As System.Windows.Forms.Label
    Friend WithEvents Label1249 As System.Windows.Forms.Label
    Friend WithEvents Label1250 As System.Windows.Forms.Label
    Friend WithEvents Label738 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents Label739 As System.Windows.Forms.Label
    Friend WithEvents Label754 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents Label740 As System.Windows.Forms.Label
    Friend WithEvents Label763 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents Label741 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label765 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order says nothing about nesting. Which panel a label or picture box sits in is
    ''' decided by the Controls collection it is added to, not by where its field appears in this
    ''' list.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label668 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it held before. Images
    ''' replaced repeatedly stay in memory until collected unless the replaced one is disposed
    ''' explicitly.
    ''' </summary>
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label669 As System.Windows.Forms.Label
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar Value must lie between Minimum and Maximum, inclusive. Setting it outside that
    ''' range throws ArgumentOutOfRangeException, so a value computed from counts should be clamped
    ''' first. For example, with Maximum at 100, a computed 101 must become 100.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label657 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents Label661 As System.Windows.Forms.Label
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents Label663 As System.Windows.Forms.Label
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents Label664 As System.Windows.Forms.Label
    Friend WithEvents Label666 As System.Windows.Forms.Label
    Friend WithEvents Label665 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents Label907 As System.Windows.Forms.Label
    Friend WithEvents Label952 As System.Windows.Forms.Label
    Friend WithEvents Label953 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label852 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents Label856 As System.Windows.Forms.Label
    Friend WithEvents Label855 As System.Windows.Forms.Label
    Friend WithEvents Label854 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label853 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label614 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents Label845 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it. A handler bound
    ''' to it therefore also runs on programmatic changes, not only on user clicks.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label844 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel30 is declared directly after Panel22, but that adjacency implies no parent-child
    ''' relation between them. Each panel's parent is whichever Controls collection it was added to.
    ''' </summary>
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label1222 As System.Windows.Forms.Label
    Friend WithEvents Label1223 As System.Windows.Forms.Label
    Friend WithEvents Label1224 As System.Windows.Forms.Label
    Friend WithEvents Label1225 As System.Windows.Forms.Label
    Friend WithEvents Label1226 As System.Windows.Forms.Label
    Friend WithEvents Label1227 As System.Windows.Forms.Label
    Friend WithEvents Label1228 As System.Windows.Forms.Label
    Friend WithEvents Label1229 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Label716 As System.Windows.Forms.Label
    Friend WithEvents Label717 As System.Windows.Forms.Label
    Friend WithEvents Label718 As System.Windows.Forms.Label
    Friend WithEvents Label719 As System.Windows.Forms.Label
    Friend WithEvents Label720 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1231 As System.Windows.Forms.Label
    Friend WithEvents Label1230 As System.Windows.Forms.Label
    Friend WithEvents Label1232 As System.Windows.Forms.Label
    Friend WithEvents Label1233 As System.Windows.Forms.Label
    Friend WithEvents Label1234 As System.Windows.Forms.Label
    Friend WithEvents Label1235 As System.Windows.Forms.Label
    Friend WithEvents Label1213 As System.Windows.Forms.Label

#Region "DeclAPI"
    ''' <summary>
    ''' Binds the shared Unlha function to the Unlha export of unlha32.dll. The DLL is loaded on the
    ''' first call, so a missing file or export surfaces only then, as DllNotFoundException or
    ''' EntryPointNotFoundException. ExactSpelling stops any A- or W-suffixed lookup, and
    ''' CharSet.Ansi converts both strings to the ANSI code page. SetLastError keeps the native
    ''' error code for Marshal.GetLastWin32Error. VBByRefStr lets native code write into each String
    ''' and copies the text back, so the Console string should already hold at least size characters
    ''' before the call.
    ''' </summary>
    <DllImportAttribute("unlha32.dll", EntryPoint:="Unlha", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
     Private Shared Function Unlha(ByVal hWindows As IntPtr, _
     <MarshalAs(UnmanagedType.VBByRefStr)> _
     ByRef CmdLine As String, _
     <MarshalAs(UnmanagedType.VBByRefStr)> _
     ByRef Console As String, _
     ByVal size As Integer) As Integer
    End Function
#End Region

#Region "変数の宣言"
    ''' <summary>
    ''' Only the last name in this list carries the As clause, but each earlier name without its own
    ''' As takes that same type. All nine, F0 through brs, are therefore String fields. Like every
    ''' class-level Dim here, they are Private and start as Nothing.
    ''' </summary>
    Dim F0, Fbs, Frs, Fbs2, Frs2, Fbs3, Frs3, bbs, brs As String

    Dim Filx As String
    Dim ozc As Integer
    ''' <summary>
    ''' cks2 is a String, while cks, cks3, ckrs2 and ckrs3 on the next line are Integer, and ckrs
    ''' further down is a String again. Moving a value between these similarly named fields needs a
    ''' string-to-number conversion. Converting non-numeric text to Integer throws
    ''' InvalidCastException.
    ''' </summary>
    Dim cks2 As String
    Dim cks, cks3, ckrs3, ckrs2 As Integer
    ''' <summary>
    ''' These six Integer fields start at zero. Because they are fields rather than locals, anything
    ''' accumulated in them survives between event-handler calls until a member resets them.
    ''' </summary>
    Dim cn1, cn2, cn3, cn4, cn5, cn6 As Integer
    Dim kiroku3, kiroku2, kiroku1 As Integer
    Dim css1, css2, css3, ozgurafu As Integer
    Dim tm, ckrs, ninkij As String
    Dim tmx As String
    Dim filbs As String
    Dim filxk As String
    Dim simekiri, simekiri1, simekiri2 As String
    Dim pos As DataCell
    Dim pxs As DataCell2
    Dim syoub0, syoub00 As String
    Dim kensaku As Integer
    ''' <summary>
    ''' One Dim holds two declarator groups. renban2, renban2h and renban2n take the first As
    ''' String, and renban3, renban3h and renban3n take the second. The comma before renban3 starts
    ''' a new group; it does not continue the first.
    ''' </summary>
    Dim renban2, renban2h, renban2n As String, renban3, renban3h, renban3n As String
    ''' <summary>
    ''' Declared without bounds, sdz stays Nothing until a ReDim or an assignment gives it elements.
    ''' Reading sdz.Length or any element before then throws NullReferenceException. A later ReDim
    ''' without Preserve discards every element the array held.
    ''' </summary>
    Dim sdz() As SeisekiDat4
    Dim kotei As Integer
    Dim Filbc, Filrs As String
    Dim hato2, hato3, ninki2, ninki3 As String
    Dim haito3 As String
    ''' <summary>
    ''' kenres here is an Integer, while kenrs on the next line is a String. The two names differ by
    ''' one letter, so check which one a statement uses before changing it; the types do not match.
    ''' </summary>
    Dim atari, atari2, kenres As Integer
    Dim kenrs As String
    ''' <summary>
    ''' These six String fields are separate storage from the renban fields declared above. Writing
    ''' one set never changes the other.
    ''' </summary>
    Dim ren2, ren2h, ren2n, ren3, ren3h, ren3n As String

#End Region


#Region "配列の宣言(表示)"
    ''' <summary>
    ''' Each of these names is an unsized Label array that stays Nothing until allocated. Once
    ''' filled with the form's Label fields, each element refers to the same control object rather
    ''' than a copy. Setting Text through an element therefore updates the label shown on the form.
    ''' </summary>
    Dim lba(), lky(), la2(), la3(), la4(), la5() As Label
    ''' <summary>
    ''' VB arrays index from zero, and a ReDim bound is the highest index, not the count. For
    ''' example, ReDim lna(17) gives indexes 0 through 17, which is eighteen labels. A loop that
    ''' runs to the element count instead of count minus one reads past the end.
    ''' </summary>
    Dim lna(), lsu(), lne(), lts(), lmo(), lfn(), lse(), lna2() As Label
    ''' <summary>
    ''' Each of these ten arrays is allocated on its own. Sizing or resizing one leaves the others
    ''' untouched, so every array a member indexes must have been allocated before that member runs.
    ''' </summary>
    Dim loz2(), loz2h(), lhy(), ltt(), lt3(), lt1(), lt2(), lb1(), lb2(), lb3() As Label
    Dim lst(), lssu() As Label
    ''' <summary>
    ''' Six triples follow the same pattern, from lc1, lj1 and ls1 through lc6, lj6 and ls6. Code
    ''' that walks a triple in parallel needs all three arrays sized alike. An index that is valid
    ''' in one array but not another throws IndexOutOfRangeException.
    ''' </summary>
    Dim lc1(), lj1(), ls1() As Label
    Dim lc2(), lj2(), ls2() As Label
    Dim lc3(), lj3(), ls3() As Label
    Dim lc4(), lj4(), ls4() As Label
    Dim lc5(), lj5(), ls5() As Label
    Dim lc6(), lj6(), ls6() As Label
    Dim lhst2(), lkaime(), lkaimeoz(), lkaime3() As Label
    Dim lcnc(), lcns() As Label
    ''' <summary>
    ''' One Dim can mix types, because each name takes the nearest As clause after it. Here lfne is
    ''' a PictureBox array while ltenj and lozu3 are Label arrays. The same applies to lgf and lfne2
    ''' on later lines.
    ''' </summary>
    Dim lfne() As PictureBox, ltenj() As Label, lozu3() As Label
    Dim ldm() As Label, lhst1() As Label
    Dim ltanck(), ltanck2() As Label
    Dim lbf1(), lbf2(), lbf3(), lbf4() As Label, lstss() As Label, lna3() As Label
    Dim lhtj(), lhnj() As Label, lstim(), lsetm(), lhstim() As Label, lgg() As Label
    Dim lgf() As PictureBox, lfk() As Label, llk() As Label
    Dim l1cd(), l2cd(), l3cd(), l4cd(), l5cd(), l6cd() As Label
    Dim lznt(), lznc(), lzns() As Label
    Dim ldmt() As Label, ldm2() As Label, lssu2() As Label, lcsu2() As Label
    Dim ltenj2() As Label, lhj3() As Label
    Dim lkar() As Label, lkakusu() As Label, lfne2() As PictureBox
    Dim lkeka() As Label, lnin() As Label, lh1() As Label, lh2() As Label, lres() As Label, lres3() As Label
    ''' <summary>
    ''' These are twelve separate Label arrays, not one two-dimensional array. A variable name is
    ''' fixed at compile time, so choosing one of them by a computed number needs a Select Case or
    ''' an outer array holding them.
    ''' </summary>
    Dim ltu1(), ltu2(), ltu3(), ltu4(), ltu5(), ltu6(), ltu7(), ltu8(), ltu9(), ltu10(), ltu11(), ltu12() As Label
    Dim lna4() As Label
    Dim lbst10(), lbsto(), lbst210(), lbst2o(), lozk1(), lozk2(), lozk3() As Label
    Dim latm(), latmo(), latmk1(), latmk2() As Label
    Dim lc(), latr(), lp(), lhp(), lnk() As Label

    Dim ryomu, Resc, atama, stcn As Integer

    Dim sw1, sw2 As String
    Dim Fs As Integer
    Dim xd() As SeisekiDat
    Dim kenx As String
    Dim mosi As Integer '模擬レースの人数
    ''' <summary>
    ''' The value is held as a String, so comparing it as a number needs a conversion first.
    ''' Compared as text, "10" sorts before "9".
    ''' </summary>
    Dim ozuno1 As String '桁上げしたくつわ番号
    Dim syoub2 As String '勝ち馬
    Dim sd() As SeisekiDat2
    Dim gurafu As Integer
    Dim kenAB As String
#End Region


#Region "文字コードの設定"
#End Region


#Region "馬名辞書の変数宣言"
    ''' <summary>
    ''' filAB and fileAB are two distinct String fields whose names differ only by the letter e. VB
    ''' identifiers ignore case but not spelling, so each reference reaches exactly one of them.
    ''' </summary>
    Dim filAB, fileAB As String
    Dim zen As Integer
    Dim sn As Integer

#End Region

End Class
