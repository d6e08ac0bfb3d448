''' <summary>
''' A Windows form that adds up point totals for levels typed into twenty-one text boxes. For every
''' box holding a level from 1 to 75, the calculate handler hands the value to jobexp through the
''' shared job field and reads the matching cumulative total back from job1. The last box skips that
''' lookup and is multiplied by 10000 instead. The results are summed into TotalEXP and reformatted
''' with digit grouping. Other buttons reset every box to 0, close the application or show an
''' information message.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input to jobexp: a level that callers set immediately before each call, and only 1 to 75
    ''' match a table entry.
    ''' </summary>
    Private job As Integer
    ''' <summary>
    ''' Output of jobexp: the cumulative total for the level in job, which the caller must read
    ''' right after the call.
    ''' </summary>
    Private job1 As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Entry point: starts the message loop with a new form and returns when the form closes or
    ''' Application.Exit is called.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Looks up the cumulative total for the level held in job and writes it to job1, so level 1
    ''' gives 0, level 2 gives 500 and level 3 gives 1250. If job is outside 1 to 75, no branch
    ''' matches and job1 keeps whatever the previous call left, so callers check the range first.
    ''' </summary>
    Private Sub jobexp()
        If job = 1 Then
            job1 = 0
        ElseIf job = 2 Then
            job1 = 500
        ElseIf job = 3 Then
            job1 = 1250
        ElseIf job = 4 Then
            job1 = 2250
        ElseIf job = 5 Then
            job1 = 3500
        ElseIf job = 6 Then
            job1 = 5000
        ElseIf job = 7 Then
            job1 = 6750
        ElseIf job = 8 Then
            job1 = 8750
        ElseIf job = 9 Then
            job1 = 10950
        ElseIf job = 10 Then
            job1 = 13350
        ElseIf job = 11 Then
            job1 = 15950
        ElseIf job = 12 Then
            job1 = 18750
        ElseIf job = 13 Then
            job1 = 21750
        ElseIf job = 14 Then
            job1 = 24950
        ElseIf job = 15 Then
            job1 = 28350
        ElseIf job = 16 Then
            job1 = 31950
        ElseIf job = 17 Then
            job1 = 35750
        ElseIf job = 18 Then
            job1 = 39750
        ElseIf job = 19 Then
            job1 = 43950
        ElseIf job = 20 Then
            job1 = 48350
        ElseIf job = 21 Then
            job1 = 52950
        ElseIf job = 22 Then
            job1 = 57750
        ElseIf job = 23 Then
            job1 = 62750
        ElseIf job = 24 Then
            job1 = 67850
        ElseIf job = 25 Then
            job1 = 73050
        ElseIf job = 26 Then
            job1 = 78350
        ElseIf job = 27 Then
            job1 = 83750
        ElseIf job = 28 Then
            job1 = 89250
        ElseIf job = 29 Then
            job1 = 94850
        ElseIf job = 30 Then
            job1 = 100550
        ElseIf job = 31 Then
            job1 = 106350
        ElseIf job = 32 Then
            job1 = 112250
        ElseIf job = 33 Then
            job1 = 118250
        ElseIf job = 34 Then
            job1 = 124350
        ElseIf job = 35 Then
            job1 = 130550
        ElseIf job = 36 Then
            job1 = 136850
        ElseIf job = 37 Then
            job1 = 143250
        ElseIf job = 38 Then
            job1 = 149750
        ElseIf job = 39 Then
            job1 = 156350
        ElseIf job = 40 Then
            job1 = 163050
        ElseIf job = 41 Then
            job1 = 169850
        ElseIf job = 42 Then
            job1 = 176750
        ElseIf job = 43 Then
            job1 = 183750
        ElseIf job = 44 Then
            job1 = 190850
        ElseIf job = 45 Then
            job1 = 198050
        ElseIf job = 46 Then
            job1 = 205350
        ElseIf job = 47 Then
            job1 = 212750
        ElseIf job = 48 Then
            job1 = 220250
        ElseIf job = 49 Then
            job1 = 227850
        ElseIf job = 50 Then
            job1 = 235550
        ElseIf job = 51 Then
            job1 = 243350
        ElseIf job = 52 Then
            job1 = 251350
        ElseIf job = 53 Then
            job1 = 260550
        ElseIf job = 54 Then
            job1 = 270950
        ElseIf job = 55 Then
            job1 = 282550
        ElseIf job = 56 Then
            job1 = 295350
        ElseIf job = 57 Then
            job1 = 309350
        ElseIf job = 58 Then
            job1 = 324550
        ElseIf job = 59 Then
            job1 = 340950
        ElseIf job = 60 Then
            job1 = 358550
        ElseIf job = 61 Then
            job1 = 377350
        ElseIf job = 62 Then
            job1 = 397350
        ElseIf job = 63 Then
            job1 = 418850
        ElseIf job = 64 Then
            job1 = 441850
        ElseIf job = 65 Then
            job1 = 466350
        ElseIf job = 66 Then
            job1 = 492350
        ElseIf job = 67 Then
            job1 = 519850
        ElseIf job = 68 Then
            job1 = 548850
        ElseIf job = 69 Then
            job1 = 579350
        ElseIf job = 70 Then
            job1 = 611350
        ElseIf job = 71 Then
            job1 = 645350
        ElseIf job = 72 Then
            job1 = 681350
        ElseIf job = 73 Then
            job1 = 719350
        ElseIf job = 74 Then
            job1 = 759350
        ElseIf job = 75 Then
            job1 = 801350
        End If
    End Sub

    Private Sub ExpCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpCalc.Click
        ' Every level and total variable starts at 0, so a box that fails its range check adds
        ' nothing to the sum.
        Dim war, whm, rdm, pld, bst, rng, nin, smn, cor, mnk, blm, thf, drk, brd, sam, drg, blu, pup, sch, dnc, mer As Integer
        Dim war1, whm1, rdm1, pld1, bst1, rng1, nin1, smn1, cor1, mnk1, blm1, thf1, drk1, brd1, sam1, drg1, blu1, pup1, sch1, dnc1, mer1 As Integer

        ' Val reads leading digits and gives 0 for empty or non-numeric text such as "abc". The
        ' Double it returns is rounded when stored in an Integer.
        war = Val(WarInput.Text)
        whm = Val(WhmInput.Text)
        rdm = Val(RdmInput.Text)
        pld = Val(PldInput.Text)
        bst = Val(BstInput.Text)
        rng = Val(RngInput.Text)
        nin = Val(NinInput.Text)
        smn = Val(SmnInput.Text)
        cor = Val(CorInput.Text)
        mnk = Val(MnkInput.Text)
        blm = Val(BlmInput.Text)
        thf = Val(ThfInput.Text)
        drk = Val(DrkInput.Text)
        brd = Val(BrdInput.Text)
        sam = Val(SamInput.Text)
        drg = Val(DrgInput.Text)
        blu = Val(BluInput.Text)
        pup = Val(PupInput.Text)
        sch = Val(SchInput.Text)
        dnc = Val(DncInput.Text)
        mer = Val(MerInput.Text)

        ' The 1 to 75 guard matches the table in jobexp, so 0, a negative number or 76 and above
        ' leave war1 at 0. Because job and job1 are shared fields, each box must set job, call
        ' jobexp and copy job1 in that order.
        If war > 0 And war < 76 Then
            job = war
            jobexp()
            war1 = job1
        End If

        ' The same pattern repeats for each remaining box: with war at 3 and whm at 2, war1 is
        ' 1250 and whm1 is 500.
        If whm > 0 And whm < 76 Then
            job = whm
            Call jobexp()
            whm1 = job1
        End If

        If rdm > 0 And rdm < 76 Then
            job = rdm
            Call jobexp()
            rdm1 = job1
        End If

        If pld > 0 And pld < 76 Then
            job = pld
            Call jobexp()
            pld1 = job1
        End If

        If bst > 0 And bst < 76 Then
            job = bst
            Call jobexp()
            bst1 = job1
        End If

        If rng > 0 And rng < 76 Then
            job = rng
            Call jobexp()
            rng1 = job1
        End If

        If nin > 0 And nin < 76 Then
            job = nin
            Call jobexp()
            nin1 = job1
        End If

        If smn > 0 And smn < 76 Then
            job = smn
            Call jobexp()
            smn1 = job1
        End If

        If cor > 0 And cor < 76 Then
            job = cor
            Call jobexp()
            cor1 = job1
        End If

        If mnk > 0 And mnk < 76 Then
            job = mnk
            Call jobexp()
            mnk1 = job1
        End If

        If blm > 0 And blm < 76 Then
            job = blm
            Call jobexp()
            blm1 = job1
        End If

        If thf > 0 And thf < 76 Then
            job = thf
            Call jobexp()
            thf1 = job1
        End If

        If drk > 0 And drk < 76 Then
            job = drk
            jobexp()
            drk1 = job1
        End If

        If brd > 0 And brd < 76 Then
            job = brd
            Call jobexp()
            brd1 = job1
        End If

        If sam > 0 And sam < 76 Then
            job = sam
            Call jobexp()
            sam1 = job1
        End If

        If drg > 0 And drg < 76 Then
            job = drg
            Call jobexp()
            drg1 = job1
        End If

        If blu > 0 And blu < 76 Then
            job = blu
            Call jobexp()
            blu1 = job1
        End If

        If pup > 0 And pup < 76 Then
            job = pup
            Call jobexp()
            pup1 = job1
        End If

        If sch > 0 And sch < 76 Then
            job = sch
            Call jobexp()
            sch1 = job1
        End If

        If dnc > 0 And dnc < 76 Then
            job = dnc
            Call jobexp()
            dnc1 = job1
        End If

        ' This box bypasses the table and the range check, and each unit counts as 10000, so 2
        ' gives 20000.
        mer1 = mer * 10000

        ' The Integer sum is converted to text on assignment, so with war 3, whm 2 and mer 2 it is
        ' 1250 + 500 + 20000 = 21750.
        TotalEXP.Text = war1 + whm1 + rdm1 + pld1 + bst1 + rng1 + nin1 + smn1 + cor1 + mnk1 + blm1 + thf1 + drk1 + brd1 + sam1 + drg1 + blu1 + pup1 + sch1 + dnc1 + mer1
        ' Parses the text back and formats it with no decimals and the current culture's digit
        ' grouping, so 21750 shows as 21,750 under a comma-grouping culture.
        TotalEXP.Text = FormatNumber(TotalEXP.Text, 0)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Integer 0 is converted to the text "0", which Val reads back as 0 on the next
        ' calculation.
        WarInput.Text = 0
        WhmInput.Text = 0
        RdmInput.Text = 0
        PldInput.Text = 0
        BstInput.Text = 0
        RngInput.Text = 0
        NinInput.Text = 0
        SmnInput.Text = 0
        CorInput.Text = 0
        MnkInput.Text = 0
        BlmInput.Text = 0
        ThfInput.Text = 0
        DrkInput.Text = 0
        BrdInput.Text = 0
        SamInput.Text = 0
        DrgInput.Text = 0
        BluInput.Text = 0
        PupInput.Text = 0
        MerInput.Text = 0
        SchInput.Text = 0
        DncInput.Text = 0
        ' The total is emptied rather than set to 0, so it shows nothing until the next
        ' calculation.
        TotalEXP.Text = ""
        ' Returns the cursor to the first box for new entry.
        WarInput.Focus()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closes all forms and ends the message loop started in Main.
        Application.Exit()
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        ' Shows a fixed informational message and does not touch any inputs or the total.
        MessageBox.Show("Created by Sample Player, Fairy server")
    End Sub
End Class
