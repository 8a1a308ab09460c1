' A small always-on-top window that holds a red caption label and a progress bar, plus a tally
' routine, 集計44, that writes its results to the main form Form1 rather than to this one. 集計44
' first binds six Form1 labels into lmk through 配列 and clears the string arrays. It then reads the
' code in Filxs and runs the r#### routine whose number matches it. Next it shows the six scores
' in aa on Form1 and ranks the six entries. Each entry's label gets a mark for its rank, the top
' three indices go to syoub, and five index pairs are written to Form1. 配列 must run before the
' marks are set, because lmk holds no labels until it does.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' dmk2, dmk and sdmk have an upper bound of 40, so indices 0 to 40 exist. 集計44 clears only 1
    ''' to 40.
    ''' </summary>
    Private dmk2(40) As String
    Private dmk(40) As String
    Private sdmk(40) As String
    ''' <summary>
    ''' These are the six scores, used at indices 1 to 6; index 0 is not read here. 集計44 never
    ''' resets them, so it ranks whatever the matched r#### routine leaves here. If no routine ran,
    ''' it ranks whatever an earlier run left.
    ''' </summary>
    Private aa(6) As Integer
    Private kazz As Integer
    Private hhai(40) As Integer
    ''' <summary>
    ''' Holds the six Form1 labels that receive the rank marks, where index k is entry k. It is
    ''' declared without bounds and has no elements until 配列 runs ReDim on it.
    ''' </summary>
    Private lmk() As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(22, 74)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(311, 11)
        Me.ProgressBar1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(3, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 40)
        Me.Label1.TabIndex = 2
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 94)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Laid out by the designer; 集計44 does not touch either control.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs the tally for the current Filxs code and fills Form1 with scores, marks and pairings;
    ''' nothing on Form2 itself is changed.
    ''' </summary>
    Sub 集計44()
        ' Any runtime error is dropped and execution moves to the next statement. This includes an
        ' error raised inside a called r#### routine or by a label reference, so the routine runs
        ' on to its end and can leave Form1 only partly updated.
        On Error Resume Next
        Dim utf8_encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
        Dim FileNo As Integer
        FileNo = FreeFile()
        Dim csvデータLast(600) As String
        Dim csvデータLbreed(600) As String
        Dim csvデータKrace(600) As String
        Dim csvデータBame(600) As String
        Dim csvデータRace(600) As String


        Dim i As Integer

        配列()
        ' Clears slots 1 to 40 of the three arrays before a routine refills them; slot 0 is left
        ' as it was. dmk2 is a String array, so it receives the text "0" rather than an empty
        ' string.
        For i = 1 To 40
            sdmk(i) = ""
            dmk(i) = ""
            dmk2(i) = 0
        Next


        ' Each If below is tested on its own rather than as an ElseIf chain, so every comparison
        ' runs. The listed values are all different, so at most one routine is called. The codes
        ' are four-digit numbers made of four different digits from 1 to 6, grouped by first digit
        ' with 60 per group. A Filxs value with no branch calls nothing, and the old scores in aa
        ' are shown and ranked.
        Dim ll As Integer
        ll = Filxs
        If ll = 1234 Then r1234()
        If ll = 1235 Then r1235()
        If ll = 1236 Then r1236()
        If ll = 1243 Then r1243()
        If ll = 1245 Then r1245()
        If ll = 1246 Then r1246()
        If ll = 1253 Then r1253()
        If ll = 1254 Then r1254()
        If ll = 1256 Then r1256()
        If ll = 1263 Then r1263()
        If ll = 1264 Then r1264()
        If ll = 1265 Then r1265()
        If ll = 1324 Then r1324()
        If ll = 1325 Then r1325()
        If ll = 1326 Then r1326()
        If ll = 1342 Then r1342()
        If ll = 1345 Then r1345()
        If ll = 1346 Then r1346()
        If ll = 1352 Then r1352()
        If ll = 1354 Then r1354()
        If ll = 1356 Then r1356()
        If ll = 1362 Then r1362()
        If ll = 1364 Then r1364()
        If ll = 1365 Then r1365()
        If ll = 1423 Then r1423()
        If ll = 1425 Then r1425()
        If ll = 1426 Then r1426()
        If ll = 1432 Then r1432()
        If ll = 1435 Then r1435()
        If ll = 1436 Then r1436()
        If ll = 1452 Then r1452()
        If ll = 1453 Then r1453()
        If ll = 1456 Then r1456()
        If ll = 1462 Then r1462()
        If ll = 1463 Then r1463()
        If ll = 1465 Then r1465()
        If ll = 1523 Then r1523()
        If ll = 1524 Then r1524()
        If ll = 1526 Then r1526()
        If ll = 1532 Then r1532()
        If ll = 1534 Then r1534()
        If ll = 1536 Then r1536()
        If ll = 1542 Then r1542()
        If ll = 1543 Then r1543()
        If ll = 1546 Then r1546()
        If ll = 1562 Then r1562()
        If ll = 1563 Then r1563()
        If ll = 1564 Then r1564()
        If ll = 1623 Then r1623()
        If ll = 1624 Then r1624()
        If ll = 1625 Then r1625()
        If ll = 1632 Then r1632()
        If ll = 1634 Then r1634()
        If ll = 1635 Then r1635()
        If ll = 1642 Then r1642()
        If ll = 1643 Then r1643()
        If ll = 1645 Then r1645()
        If ll = 1652 Then r1652()
        If ll = 1653 Then r1653()
        If ll = 1654 Then r1654()

        If ll = 2134 Then r2134()
        If ll = 2135 Then r2135()
        If ll = 2136 Then r2136()
        If ll = 2143 Then r2143()
        If ll = 2145 Then r2145()
        If ll = 2146 Then r2146()
        If ll = 2153 Then r2153()
        If ll = 2154 Then r2154()
        If ll = 2156 Then r2156()
        If ll = 2163 Then r2163()
        If ll = 2164 Then r2164()
        If ll = 2165 Then r2165()
        If ll = 2314 Then r2314()
        If ll = 2315 Then r2315()
        If ll = 2316 Then r2316()
        If ll = 2341 Then r2341()
        If ll = 2345 Then r2345()
        If ll = 2346 Then r2346()
        If ll = 2351 Then r2351()
        If ll = 2354 Then r2354()
        If ll = 2356 Then r2356()
        If ll = 2361 Then r2361()
        If ll = 2364 Then r2364()
        If ll = 2365 Then r2365()
        If ll = 2413 Then r2413()
        If ll = 2415 Then r2415()
        If ll = 2416 Then r2416()
        If ll = 2431 Then r2431()
        If ll = 2435 Then r2435()
        If ll = 2436 Then r2436()
        If ll = 2451 Then r2451()
        If ll = 2453 Then r2453()
        If ll = 2456 Then r2456()
        If ll = 2461 Then r2461()
        If ll = 2463 Then r2463()
        If ll = 2465 Then r2465()
        If ll = 2513 Then r2513()
        If ll = 2514 Then r2514()
        If ll = 2516 Then r2516()
        If ll = 2531 Then r2531()
        If ll = 2534 Then r2534()
        If ll = 2536 Then r2536()
        If ll = 2541 Then r2541()
        If ll = 2543 Then r2543()
        If ll = 2546 Then r2546()
        If ll = 2561 Then r2561()
        If ll = 2563 Then r2563()
        If ll = 2564 Then r2564()
        If ll = 2613 Then r2613()
        If ll = 2614 Then r2614()
        If ll = 2615 Then r2615()
        If ll = 2631 Then r2631()
        If ll = 2634 Then r2634()
        If ll = 2635 Then r2635()
        If ll = 2641 Then r2641()
        If ll = 2643 Then r2643()
        If ll = 2645 Then r2645()
        If ll = 2651 Then r2651()
        If ll = 2653 Then r2653()
        If ll = 2654 Then r2654()
        If ll = 3124 Then r3124()
        If ll = 3125 Then r3125()
        If ll = 3126 Then r3126()
        If ll = 3142 Then r3142()
        If ll = 3145 Then r3145()
        If ll = 3146 Then r3146()
        If ll = 3152 Then r3152()
        If ll = 3154 Then r3154()
        If ll = 3156 Then r3156()
        If ll = 3162 Then r3162()
        If ll = 3164 Then r3164()
        If ll = 3165 Then r3165()
        If ll = 3214 Then r3214()
        If ll = 3215 Then r3215()
        If ll = 3216 Then r3216()
        If ll = 3241 Then r3241()
        If ll = 3245 Then r3245()
        If ll = 3246 Then r3246()
        If ll = 3251 Then r3251()
        If ll = 3254 Then r3254()
        If ll = 3256 Then r3256()
        If ll = 3261 Then r3261()
        If ll = 3264 Then r3264()
        If ll = 3265 Then r3265()
        If ll = 3412 Then r3412()
        If ll = 3415 Then r3415()
        If ll = 3416 Then r3416()
        If ll = 3421 Then r3421()
        If ll = 3425 Then r3425()
        If ll = 3426 Then r3426()
        If ll = 3451 Then r3451()
        If ll = 3452 Then r3452()
        If ll = 3456 Then r3456()
        If ll = 3461 Then r3461()
        If ll = 3462 Then r3462()
        If ll = 3465 Then r3465()
        If ll = 3512 Then r3512()
        If ll = 3514 Then r3514()
        If ll = 3516 Then r3516()
        If ll = 3521 Then r3521()
        If ll = 3524 Then r3524()
        If ll = 3526 Then r3526()
        If ll = 3541 Then r3541()
        If ll = 3542 Then r3542()
        If ll = 3546 Then r3546()
        If ll = 3561 Then r3561()
        If ll = 3562 Then r3562()
        If ll = 3564 Then r3564()
        If ll = 3612 Then r3612()
        If ll = 3614 Then r3614()
        If ll = 3615 Then r3615()
        If ll = 3621 Then r3621()
        If ll = 3624 Then r3624()
        If ll = 3625 Then r3625()
        If ll = 3641 Then r3641()
        If ll = 3642 Then r3642()
        If ll = 3645 Then r3645()
        If ll = 3651 Then r3651()
        If ll = 3652 Then r3652()
        If ll = 3654 Then r3654()

        If ll = 4123 Then r4123()
        If ll = 4125 Then r4125()
        If ll = 4126 Then r4126()
        If ll = 4132 Then r4132()
        If ll = 4135 Then r4135()
        If ll = 4136 Then r4136()
        If ll = 4152 Then r4152()
        If ll = 4153 Then r4153()
        If ll = 4156 Then r4156()
        If ll = 4162 Then r4162()
        If ll = 4163 Then r4163()
        If ll = 4165 Then r4165()
        If ll = 4213 Then r4213()
        If ll = 4215 Then r4215()
        If ll = 4216 Then r4216()
        If ll = 4231 Then r4231()
        If ll = 4235 Then r4235()
        If ll = 4236 Then r4236()
        If ll = 4251 Then r4251()
        If ll = 4253 Then r4253()
        If ll = 4256 Then r4256()
        If ll = 4261 Then r4261()
        If ll = 4263 Then r4263()
        If ll = 4265 Then r4265()
        If ll = 4312 Then r4312()
        If ll = 4315 Then r4315()
        If ll = 4316 Then r4316()
        If ll = 4321 Then r4321()
        If ll = 4325 Then r4325()
        If ll = 4326 Then r4326()
        If ll = 4351 Then r4351()
        If ll = 4352 Then r4352()
        If ll = 4356 Then r4356()
        If ll = 4361 Then r4361()
        If ll = 4362 Then r4362()
        If ll = 4365 Then r4365()
        If ll = 4512 Then r4512()
        If ll = 4513 Then r4513()
        If ll = 4516 Then r4516()
        If ll = 4521 Then r4521()
        If ll = 4523 Then r4523()
        If ll = 4526 Then r4526()
        If ll = 4531 Then r4531()
        If ll = 4532 Then r4532()
        If ll = 4536 Then r4536()
        If ll = 4561 Then r4561()
        If ll = 4562 Then r4562()
        If ll = 4563 Then r4563()
        If ll = 4612 Then r4612()
        If ll = 4613 Then r4613()
        If ll = 4615 Then r4615()
        If ll = 4621 Then r4621()
        If ll = 4623 Then r4623()
        If ll = 4625 Then r4625()
        If ll = 4631 Then r4631()
        If ll = 4632 Then r4632()
        If ll = 4635 Then r4635()
        If ll = 4651 Then r4651()
        If ll = 4652 Then r4652()
        If ll = 4653 Then r4653()
        If ll = 5123 Then r5123()
        If ll = 5124 Then r5124()
        If ll = 5126 Then r5126()
        If ll = 5132 Then r5132()
        If ll = 5134 Then r5134()
        If ll = 5136 Then r5136()
        If ll = 5142 Then r5142()
        If ll = 5143 Then r5143()
        If ll = 5146 Then r5146()
        If ll = 5162 Then r5162()
        If ll = 5163 Then r5163()
        If ll = 5164 Then r5164()
        If ll = 5213 Then r5213()
        If ll = 5214 Then r5214()
        If ll = 5216 Then r5216()
        If ll = 5231 Then r5231()
        If ll = 5234 Then r5234()
        If ll = 5236 Then r5236()
        If ll = 5241 Then r5241()
        If ll = 5243 Then r5243()
        If ll = 5246 Then r5246()
        If ll = 5261 Then r5261()
        If ll = 5263 Then r5263()
        If ll = 5264 Then r5264()
        If ll = 5312 Then r5312()
        If ll = 5314 Then r5314()
        If ll = 5316 Then r5316()
        If ll = 5321 Then r5321()
        If ll = 5324 Then r5324()
        If ll = 5326 Then r5326()
        If ll = 5341 Then r5341()
        If ll = 5342 Then r5342()
        If ll = 5346 Then r5346()
        If ll = 5361 Then r5361()
        If ll = 5362 Then r5362()
        If ll = 5364 Then r5364()
        If ll = 5412 Then r5412()
        If ll = 5413 Then r5413()
        If ll = 5416 Then r5416()
        If ll = 5421 Then r5421()
        If ll = 5423 Then r5423()
        If ll = 5426 Then r5426()
        If ll = 5431 Then r5431()
        If ll = 5432 Then r5432()
        If ll = 5436 Then r5436()
        If ll = 5461 Then r5461()
        If ll = 5462 Then r5462()
        If ll = 5463 Then r5463()
        If ll = 5612 Then r5612()
        If ll = 5613 Then r5613()
        If ll = 5614 Then r5614()
        If ll = 5621 Then r5621()
        If ll = 5623 Then r5623()
        If ll = 5624 Then r5624()
        If ll = 5631 Then r5631()
        If ll = 5632 Then r5632()
        If ll = 5634 Then r5634()
        If ll = 5641 Then r5641()
        If ll = 5642 Then r5642()
        If ll = 5643 Then r5643()

        If ll = 6123 Then r6123()
        If ll = 6124 Then r6124()
        If ll = 6125 Then r6125()
        If ll = 6132 Then r6132()
        If ll = 6134 Then r6134()
        If ll = 6135 Then r6135()
        If ll = 6142 Then r6142()
        If ll = 6143 Then r6143()
        If ll = 6145 Then r6145()
        If ll = 6152 Then r6152()
        If ll = 6153 Then r6153()
        If ll = 6154 Then r6154()
        If ll = 6213 Then r6213()
        If ll = 6214 Then r6214()
        If ll = 6215 Then r6215()
        If ll = 6231 Then r6231()
        If ll = 6234 Then r6234()
        If ll = 6235 Then r6235()
        If ll = 6241 Then r6241()
        If ll = 6243 Then r6243()
        If ll = 6245 Then r6245()
        If ll = 6251 Then r6251()
        If ll = 6253 Then r6253()
        If ll = 6254 Then r6254()
        If ll = 6312 Then r6312()
        If ll = 6314 Then r6314()
        If ll = 6315 Then r6315()
        If ll = 6321 Then r6321()
        If ll = 6324 Then r6324()
        If ll = 6325 Then r6325()
        If ll = 6341 Then r6341()
        If ll = 6342 Then r6342()
        If ll = 6345 Then r6345()
        If ll = 6351 Then r6351()
        If ll = 6352 Then r6352()
        If ll = 6354 Then r6354()
        If ll = 6412 Then r6412()
        If ll = 6413 Then r6413()
        If ll = 6415 Then r6415()
        If ll = 6421 Then r6421()
        If ll = 6423 Then r6423()
        If ll = 6425 Then r6425()
        If ll = 6431 Then r6431()
        If ll = 6432 Then r6432()
        If ll = 6435 Then r6435()
        If ll = 6451 Then r6451()
        If ll = 6452 Then r6452()
        If ll = 6453 Then r6453()
        If ll = 6512 Then r6512()
        If ll = 6513 Then r6513()
        If ll = 6514 Then r6514()
        If ll = 6521 Then r6521()
        If ll = 6523 Then r6523()
        If ll = 6524 Then r6524()
        If ll = 6531 Then r6531()
        If ll = 6532 Then r6532()
        If ll = 6534 Then r6534()
        If ll = 6541 Then r6541()
        If ll = 6542 Then r6542()
        If ll = 6543 Then r6543()

        ' Scores are shown as they are, one label per entry: entry 1 goes to Label387, entries 2
        ' to 6 go to Label429 through Label433.
        Form1.Label387.Text = aa(1)
        Form1.Label429.Text = aa(2)
        Form1.Label430.Text = aa(3)
        Form1.Label431.Text = aa(4)
        Form1.Label432.Text = aa(5)
        Form1.Label433.Text = aa(6)
        Dim n As Integer

        Dim j(6) As Integer
        Dim k As Integer

        Dim kk As Integer

        Dim ll1 As Integer
        Dim ll2 As Integer
        Dim ll3 As Integer
        Dim ll4 As Integer
        Dim ll5 As Integer
        Dim ll6 As Integer

        ' j(kk) is 1 plus the number of entries whose key beats entry kk's key. The key is the
        ' score plus (6 - index)/10, and / gives a Double, so the bonus runs from 0.5 for entry 1
        ' down to 0 for entry 6. The scores are Integers, so this bonus below 1 only breaks ties,
        ' in favour of the lower index. The keys are therefore all different, and the ranks hold
        ' each of 1 to 6 exactly once. For example, aa = 3,5,3,0,0,0 gives keys
        ' 3.5,5.4,3.3,0.2,0.1,0.0 and ranks 2,1,3,4,5,6.
        For kk = 1 To 6
            j(kk) = 1
            For n = 1 To 6
                ' The comparison is strict, so an entry never counts against itself.
                If aa(kk) + (6 - kk) / 10 < aa(n) + (6 - n) / 10 Then j(kk) = j(kk) + 1
            Next
        Next

        ' Each rank sets one mark on the entry's own label and records in ll1 to ll6 which entry
        ' holds that rank. Because the ranks are a permutation, each of ll1 to ll6 gets set. In
        ' the example, entry 2 gets ◎, entry 1 gets ○ and entry 3 gets △, with ll1=2, ll2=1 and
        ' ll3=3.
        For k = 1 To 6

            If j(k) = 1 Then lmk(k).Text = "◎"
            If j(k) = 2 Then lmk(k).Text = "○"
            If j(k) = 3 Then lmk(k).Text = "△"
            If j(k) = 4 Then lmk(k).Text = "×"
            If j(k) = 5 Then lmk(k).Text = "穴"
            If j(k) = 6 Then lmk(k).Text = "注"

            If j(k) = 1 Then ll1 = k
            If j(k) = 2 Then ll2 = k
            If j(k) = 3 Then ll3 = k
            If j(k) = 4 Then ll4 = k
            If j(k) = 5 Then ll5 = k
            If j(k) = 6 Then ll6 = k
        Next
        ' Joins the indices of the top three entries as text, giving "213" in the example.
        syoub = ll1 & ll2 & ll3
        ' The first and second entries are joined with "=". The other four pairs use "-": 1st-3rd,
        ' 1st-4th, 2nd-3rd and 2nd-4th. In the example these read "2=1", "2-3", "2-4", "1-3" and
        ' "1-4".
        Form1.Label519.Text = ll1 & "=" & ll2
        Form1.Label520.Text = ll1 & "-" & ll3
        Form1.Label535.Text = ll1 & "-" & ll4
        Form1.Label539.Text = ll2 & "-" & ll3
        Form1.Label538.Text = ll2 & "-" & ll4
    End Sub


    ''' <summary>
    ''' Binds the six Form1 labels that 集計44 marks. The assignments are written out of order, but
    ''' each index from 1 to 6 is set exactly once.
    ''' </summary>
    Sub 配列()
        ' ReDim makes a new array on every call, so earlier bindings are dropped; index 0 stays
        ' Nothing.
        ReDim lmk(6)
        lmk(1) = Form1.Label423
        lmk(4) = Form1.Label152
        lmk(2) = Form1.Label357
        lmk(5) = Form1.Label139
        lmk(3) = Form1.Label308
        lmk(6) = Form1.Label127
    End Sub

End Class
