' When Label171 changes to a nonzero number, this handler finds one record in a per-day file of
' fixed-size records and copies its forty Kaime, Ozu, Maisu and Fnken fields and several totals
' into the form's controls. For each of the forty rows it then works out Ozu × Maisu × 100 minus a
' deduction, and writes the result to Label180 through Label219. A second file in the same folder
' gives the matching result record, which is shown in Label224 to Label227. A last pass over
' GroupBox1, driven by each control's Tag, tidies the figures and turns a Kaime red when it equals
' the result for the type named by the Fnken control read before it. Both file paths come from the
' text of MainTop.Label2.
Partial Class HaibunH
    Inherits System.Windows.Forms.Form

    Private Sub Label171_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label171.TextChanged

        Dim S1 As String
        Dim Rec As HaibunClass
        Dim Ozu As OzuiClass

        ' Any runtime error from here on is skipped and execution carries on with the next
        ' statement. A missing field, a failed FileOpen or a bad conversion therefore never stops
        ' the handler; it just leaves some controls unchanged.
        On Error Resume Next

        ' Val of empty or non-numeric text is 0, so clearing Label171 or setting it to "0" makes
        ' the handler do nothing.
        If Val(Label171.Text) = 0 Then Exit Sub

        Dim idx As Short
        ' The slashes are removed so that fixed character positions can be cut out below. For
        ' example "aaaa/bb/cc" becomes "aaaabbcc", giving the folder Drv\Vote6\aaaa\bb\ and the
        ' file name prefix "cc". The text must have exactly this 4-2-2 layout, or the path points
        ' somewhere else.
        Dim teisu As String = Trim(MainTop.Label2.Text)
        teisu = Replace(teisu, "/", "")

        ' If the list file for that day is missing, nothing at all is changed, including Label224
        ' to Label227 and every computed label.
        If System.IO.File.Exists(Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "DistriList.txt") = True Then


            Dim Page1 As Integer = Val(Label171.Text)

            idx = FreeFile()
            S1 = Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "DistriList.txt"
            ' A random-access open with a record length of Len(Rec) treats the file as a sequence
            ' of HaibunClass records. The file must have been written with this same layout, or
            ' the fields will be read from the wrong offsets.
            FileOpen(idx, S1, OpenMode.Random, , , Len(Rec))

            ' The record count is the file size divided by the record length. The Double result is
            ' rounded when it is assigned to Integer, so a file of 1000 bytes with 300-byte
            ' records gives 3.
            Dim RecMax As Integer = FileLen(Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "DistriList.txt") / Len(Rec)
            ' Records are numbered from 1 in FileGet, so the loop runs from 1 to RecMax. DoEvents
            ' lets the form repaint while a long file is scanned.
            For I As Integer = 1 To RecMax
                Application.DoEvents()
                FileGet(idx, Rec, I)
                ' A record matches only when all three keys agree after trimming, Label172 with
                ' sBaj, Label173 with sRace and Label175 with sGr. This is a plain string
                ' comparison, so "03" and "3" do not match here.
                If Trim(Label172.Text) = Trim(Rec.sBaj) And Trim(Label173.Text) = Trim(Rec.sRace) And Trim(Label175.Text) = Trim(Rec.sGr) Then
                    ' The first five Kaime fields go to the Kaime1..5 controls, and the rest go to
                    ' labels numbered from Label22 upward in steps of four. Each row uses four
                    ' consecutive label numbers, one each for Kaime, Ozu, Maisu and a spare slot.
                    ' If no record matches, none of these controls is cleared and they keep
                    ' whatever the previous call put there.
                    Kaime1.Text = Trim(Rec.sKaime1)
                    Kaime2.Text = Trim(Rec.sKaime2)
                    Kaime3.Text = Trim(Rec.sKaime3)
                    Kaime4.Text = Trim(Rec.sKaime4)
                    Kaime5.Text = Trim(Rec.sKaime5)

                    Label22.Text = Trim(Rec.sKaime6)
                    Label26.Text = Trim(Rec.sKaime7)
                    Label30.Text = Trim(Rec.sKaime8)
                    Label34.Text = Trim(Rec.sKaime9)
                    Label38.Text = Trim(Rec.sKaime10)

                    Label42.Text = Trim(Rec.sKaime11)
                    Label46.Text = Trim(Rec.sKaime12)
                    Label50.Text = Trim(Rec.sKaime13)
                    Label54.Text = Trim(Rec.sKaime14)
                    Label58.Text = Trim(Rec.sKaime15)

                    Label62.Text = Trim(Rec.sKaime16)
                    Label66.Text = Trim(Rec.sKaime17)
                    Label70.Text = Trim(Rec.sKaime18)
                    Label74.Text = Trim(Rec.sKaime19)
                    Label78.Text = Trim(Rec.sKaime20)

                    Label82.Text = Trim(Rec.sKaime21)
                    Label86.Text = Trim(Rec.sKaime22)
                    Label90.Text = Trim(Rec.sKaime23)
                    Label94.Text = Trim(Rec.sKaime24)
                    Label98.Text = Trim(Rec.sKaime25)

                    Label102.Text = Trim(Rec.sKaime26)
                    Label106.Text = Trim(Rec.sKaime27)
                    Label110.Text = Trim(Rec.sKaime28)
                    Label114.Text = Trim(Rec.sKaime29)
                    Label118.Text = Trim(Rec.sKaime30)

                    Label122.Text = Trim(Rec.sKaime31)
                    Label126.Text = Trim(Rec.sKaime32)
                    Label130.Text = Trim(Rec.sKaime33)
                    Label134.Text = Trim(Rec.sKaime34)
                    Label138.Text = Trim(Rec.sKaime35)

                    Label142.Text = Trim(Rec.sKaime36)
                    Label146.Text = Trim(Rec.sKaime37)
                    Label150.Text = Trim(Rec.sKaime38)
                    Label154.Text = Trim(Rec.sKaime39)
                    Label158.Text = Trim(Rec.sKaime40)

                    ' Ozu values for rows 2..40 go to Label5, Label9, … Label157, one less than
                    ' each row's Kaime label. The computation below reads them back from these
                    ' labels, not from Rec.
                    Ozu1.Text = Trim(Rec.sOzu1)
                    Label5.Text = Trim(Rec.sOzu2)
                    Label9.Text = Trim(Rec.sOzu3)
                    Label13.Text = Trim(Rec.sOzu4)
                    Label17.Text = Trim(Rec.sOzu5)
                    Label21.Text = Trim(Rec.sOzu6)
                    Label25.Text = Trim(Rec.sOzu7)
                    Label29.Text = Trim(Rec.sOzu8)
                    Label33.Text = Trim(Rec.sOzu9)
                    Label37.Text = Trim(Rec.sOzu10)
                    Label41.Text = Trim(Rec.sOzu11)
                    Label45.Text = Trim(Rec.sOzu12)
                    Label49.Text = Trim(Rec.sOzu13)
                    Label53.Text = Trim(Rec.sOzu14)
                    Label57.Text = Trim(Rec.sOzu15)
                    Label61.Text = Trim(Rec.sOzu16)
                    Label65.Text = Trim(Rec.sOzu17)
                    Label69.Text = Trim(Rec.sOzu18)
                    Label73.Text = Trim(Rec.sOzu19)
                    Label77.Text = Trim(Rec.sOzu20)
                    Label81.Text = Trim(Rec.sOzu21)
                    Label85.Text = Trim(Rec.sOzu22)
                    Label89.Text = Trim(Rec.sOzu23)
                    Label93.Text = Trim(Rec.sOzu24)
                    Label97.Text = Trim(Rec.sOzu25)
                    Label101.Text = Trim(Rec.sOzu26)
                    Label105.Text = Trim(Rec.sOzu27)
                    Label109.Text = Trim(Rec.sOzu28)
                    Label113.Text = Trim(Rec.sOzu29)
                    Label117.Text = Trim(Rec.sOzu30)
                    Label121.Text = Trim(Rec.sOzu31)
                    Label125.Text = Trim(Rec.sOzu32)
                    Label129.Text = Trim(Rec.sOzu33)
                    Label133.Text = Trim(Rec.sOzu34)
                    Label137.Text = Trim(Rec.sOzu35)

                    Label141.Text = Trim(Rec.sOzu36)
                    Label145.Text = Trim(Rec.sOzu37)
                    Label149.Text = Trim(Rec.sOzu38)
                    Label153.Text = Trim(Rec.sOzu39)
                    Label157.Text = Trim(Rec.sOzu40)

                    ' Maisu values for rows 2..40 go to Label4, Label8, … Label156, two less than
                    ' each row's Kaime label, and are paired with the Ozu label one number above
                    ' them.
                    Maisu1.Text = Trim(Rec.sMaisu1)
                    Label4.Text = Trim(Rec.sMaisu2)
                    Label8.Text = Trim(Rec.sMaisu3)
                    Label12.Text = Trim(Rec.sMaisu4)
                    Label16.Text = Trim(Rec.sMaisu5)
                    Label20.Text = Trim(Rec.sMaisu6)
                    Label24.Text = Trim(Rec.sMaisu7)
                    Label28.Text = Trim(Rec.sMaisu8)
                    Label32.Text = Trim(Rec.sMaisu9)
                    Label36.Text = Trim(Rec.sMaisu10)
                    Label40.Text = Trim(Rec.sMaisu11)
                    Label44.Text = Trim(Rec.sMaisu12)
                    Label48.Text = Trim(Rec.sMaisu13)
                    Label52.Text = Trim(Rec.sMaisu14)
                    Label56.Text = Trim(Rec.sMaisu15)
                    Label60.Text = Trim(Rec.sMaisu16)
                    Label64.Text = Trim(Rec.sMaisu17)
                    Label68.Text = Trim(Rec.sMaisu18)
                    Label72.Text = Trim(Rec.sMaisu19)
                    Label76.Text = Trim(Rec.sMaisu20)
                    Label80.Text = Trim(Rec.sMaisu21)
                    Label84.Text = Trim(Rec.sMaisu22)
                    Label88.Text = Trim(Rec.sMaisu23)
                    Label92.Text = Trim(Rec.sMaisu24)
                    Label96.Text = Trim(Rec.sMaisu25)
                    Label100.Text = Trim(Rec.sMaisu26)
                    Label104.Text = Trim(Rec.sMaisu27)
                    Label108.Text = Trim(Rec.sMaisu28)
                    Label112.Text = Trim(Rec.sMaisu29)
                    Label116.Text = Trim(Rec.sMaisu30)
                    Label120.Text = Trim(Rec.sMaisu31)
                    Label124.Text = Trim(Rec.sMaisu32)
                    Label128.Text = Trim(Rec.sMaisu33)
                    Label132.Text = Trim(Rec.sMaisu34)
                    Label136.Text = Trim(Rec.sMaisu35)
                    Label140.Text = Trim(Rec.sMaisu36)
                    Label144.Text = Trim(Rec.sMaisu37)
                    Label148.Text = Trim(Rec.sMaisu38)
                    Label152.Text = Trim(Rec.sMaisu39)
                    Label156.Text = Trim(Rec.sMaisu40)

                    ' Every Fnken control is filled here. The colouring loop later uses the Fnken
                    ' text to decide which result label a Kaime entry is checked against.
                    Fnken1.Text = Trim(Rec.sFnken1)
                    Fnken2.Text = Trim(Rec.sFnken2)
                    Fnken3.Text = Trim(Rec.sFnken3)
                    Fnken4.Text = Trim(Rec.sFnken4)
                    Fnken5.Text = Trim(Rec.sFnken5)
                    Fnken6.Text = Trim(Rec.sFnken6)
                    Fnken7.Text = Trim(Rec.sFnken7)
                    Fnken8.Text = Trim(Rec.sFnken8)
                    Fnken9.Text = Trim(Rec.sFnken9)
                    Fnken10.Text = Trim(Rec.sFnken10)
                    Fnken11.Text = Trim(Rec.sFnken11)
                    Fnken12.Text = Trim(Rec.sFnken12)
                    Fnken13.Text = Trim(Rec.sFnken13)
                    Fnken14.Text = Trim(Rec.sFnken14)
                    Fnken15.Text = Trim(Rec.sFnken15)
                    Fnken16.Text = Trim(Rec.sFnken16)
                    Fnken17.Text = Trim(Rec.sFnken17)
                    Fnken18.Text = Trim(Rec.sFnken18)
                    Fnken19.Text = Trim(Rec.sFnken19)
                    Fnken20.Text = Trim(Rec.sFnken20)
                    Fnken21.Text = Trim(Rec.sFnken21)
                    Fnken22.Text = Trim(Rec.sFnken22)
                    Fnken23.Text = Trim(Rec.sFnken23)
                    Fnken24.Text = Trim(Rec.sFnken24)
                    Fnken25.Text = Trim(Rec.sFnken25)
                    Fnken26.Text = Trim(Rec.sFnken26)
                    Fnken27.Text = Trim(Rec.sFnken27)
                    Fnken28.Text = Trim(Rec.sFnken28)
                    Fnken29.Text = Trim(Rec.sFnken29)
                    Fnken30.Text = Trim(Rec.sFnken30)
                    Fnken31.Text = Trim(Rec.sFnken31)
                    Fnken32.Text = Trim(Rec.sFnken32)
                    Fnken33.Text = Trim(Rec.sFnken33)
                    Fnken34.Text = Trim(Rec.sFnken34)
                    Fnken35.Text = Trim(Rec.sFnken35)

                    Fnken36.Text = Trim(Rec.sFnken36)
                    Fnken37.Text = Trim(Rec.sFnken37)
                    Fnken38.Text = Trim(Rec.sFnken38)
                    Fnken39.Text = Trim(Rec.sFnken39)
                    Fnken40.Text = Trim(Rec.sFnken40)

                    ' These totals feed the computation below: Label165 gives the base deduction,
                    ' a positive Label167 cancels it, and Label10 is subtracted after being
                    ' multiplied by 100.
                    Label163.Text = Trim(Rec.ｓRieki)
                    Label167.Text = Trim(Rec.sFriwak)
                    Label10.Text = Trim(Rec.sTotal)
                    Label165.Text = Trim(Rec.sOikin)
                    Label169.Text = Trim(Rec.sSisu)
                    Label14.Text = Trim(Rec.sKisyu)
                    ' Only the first matching record is used, and any later duplicates are
                    ' ignored.
                    Exit For
                End If

            Next
            ' The file is closed before the second file is opened, so the same handle number from
            ' FreeFile can be reused.
            FileClose(idx)

            ' totAm starts at 0 and stays 0 unless Label165 holds a positive number.
            Dim totAm As Long

            '全掛け金
            If Val(Label165.Text) > 0 Then totAm = Val(Label165.Text)

            'フライング金額
            If Val(Label167.Text) > 0 Then totAm = 0

            ' Each row's figure is Ozu × Maisu × 100 − (totAm + Label10 × 100). For example, Ozu
            ' 2.5, Maisu 10, Label165 1000 and Label10 5 give 2500 − (1000 + 500) = 1000. With a
            ' positive Label167 the result is 2500 − 500 = 2000. A row whose Ozu or Maisu is zero
            ' or blank is skipped, so its result label keeps its previous text.
            If Val(Ozu1.Text) > 0 And Val(Maisu1.Text) > 0 Then Label180.Text = Val(Ozu1.Text) * Val(Maisu1.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label5.Text) > 0 And Val(Label4.Text) > 0 Then Label181.Text = Val(Label5.Text) * Val(Label4.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label9.Text) > 0 And Val(Label8.Text) > 0 Then Label182.Text = Val(Label9.Text) * Val(Label8.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label13.Text) > 0 And Val(Label12.Text) > 0 Then Label183.Text = Val(Label13.Text) * Val(Label12.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label17.Text) > 0 And Val(Label16.Text) > 0 Then Label184.Text = Val(Label17.Text) * Val(Label16.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label21.Text) > 0 And Val(Label20.Text) > 0 Then Label185.Text = Val(Label21.Text) * Val(Label20.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label25.Text) > 0 And Val(Label24.Text) > 0 Then Label186.Text = Val(Label25.Text) * Val(Label24.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label29.Text) > 0 And Val(Label28.Text) > 0 Then Label187.Text = Val(Label29.Text) * Val(Label28.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label33.Text) > 0 And Val(Label32.Text) > 0 Then Label188.Text = Val(Label33.Text) * Val(Label32.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label37.Text) > 0 And Val(Label36.Text) > 0 Then Label189.Text = Val(Label37.Text) * Val(Label36.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label41.Text) > 0 And Val(Label40.Text) > 0 Then Label190.Text = Val(Label41.Text) * Val(Label40.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label45.Text) > 0 And Val(Label44.Text) > 0 Then Label191.Text = Val(Label45.Text) * Val(Label44.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label49.Text) > 0 And Val(Label48.Text) > 0 Then Label192.Text = Val(Label49.Text) * Val(Label48.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label53.Text) > 0 And Val(Label52.Text) > 0 Then Label193.Text = Val(Label53.Text) * Val(Label52.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label57.Text) > 0 And Val(Label56.Text) > 0 Then Label194.Text = Val(Label57.Text) * Val(Label56.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label61.Text) > 0 And Val(Label60.Text) > 0 Then Label195.Text = Val(Label61.Text) * Val(Label60.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label65.Text) > 0 And Val(Label64.Text) > 0 Then Label196.Text = Val(Label65.Text) * Val(Label64.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label69.Text) > 0 And Val(Label68.Text) > 0 Then Label197.Text = Val(Label69.Text) * Val(Label68.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label73.Text) > 0 And Val(Label72.Text) > 0 Then Label198.Text = Val(Label73.Text) * Val(Label72.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label77.Text) > 0 And Val(Label76.Text) > 0 Then Label199.Text = Val(Label77.Text) * Val(Label76.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label81.Text) > 0 And Val(Label80.Text) > 0 Then Label200.Text = Val(Label81.Text) * Val(Label80.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label85.Text) > 0 And Val(Label84.Text) > 0 Then Label201.Text = Val(Label85.Text) * Val(Label84.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label89.Text) > 0 And Val(Label88.Text) > 0 Then Label202.Text = Val(Label89.Text) * Val(Label88.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label93.Text) > 0 And Val(Label92.Text) > 0 Then Label203.Text = Val(Label93.Text) * Val(Label92.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label97.Text) > 0 And Val(Label96.Text) > 0 Then Label204.Text = Val(Label97.Text) * Val(Label96.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label101.Text) > 0 And Val(Label100.Text) > 0 Then Label205.Text = Val(Label101.Text) * Val(Label100.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label105.Text) > 0 And Val(Label104.Text) > 0 Then Label206.Text = Val(Label105.Text) * Val(Label104.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label109.Text) > 0 And Val(Label108.Text) > 0 Then Label207.Text = Val(Label109.Text) * Val(Label108.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label113.Text) > 0 And Val(Label112.Text) > 0 Then Label208.Text = Val(Label113.Text) * Val(Label112.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label117.Text) > 0 And Val(Label116.Text) > 0 Then Label209.Text = Val(Label117.Text) * Val(Label116.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label121.Text) > 0 And Val(Label120.Text) > 0 Then Label210.Text = Val(Label121.Text) * Val(Label120.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label125.Text) > 0 And Val(Label124.Text) > 0 Then Label211.Text = Val(Label125.Text) * Val(Label124.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label129.Text) > 0 And Val(Label128.Text) > 0 Then Label212.Text = Val(Label129.Text) * Val(Label128.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label133.Text) > 0 And Val(Label132.Text) > 0 Then Label213.Text = Val(Label133.Text) * Val(Label132.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label137.Text) > 0 And Val(Label136.Text) > 0 Then Label214.Text = Val(Label137.Text) * Val(Label136.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label141.Text) > 0 And Val(Label140.Text) > 0 Then Label215.Text = Val(Label141.Text) * Val(Label140.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label145.Text) > 0 And Val(Label144.Text) > 0 Then Label216.Text = Val(Label145.Text) * Val(Label144.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label149.Text) > 0 And Val(Label148.Text) > 0 Then Label217.Text = Val(Label149.Text) * Val(Label148.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label153.Text) > 0 And Val(Label152.Text) > 0 Then Label218.Text = Val(Label153.Text) * Val(Label152.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))
            If Val(Label157.Text) > 0 And Val(Label156.Text) > 0 Then Label219.Text = Val(Label157.Text) * Val(Label156.Text) * 100 - (Val(totAm) + (Val(Label10.Text) * 100))

            '乗数オッズ
            Label224.Text = ""
            ' These four labels are cleared before the lookup, so stale results never survive a
            ' call in which the result file or a matching record is missing.
            Label225.Text = ""
            Label226.Text = ""
            Label227.Text = ""
            If System.IO.File.Exists(Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "OdssList.txt") = True Then


                idx = FreeFile()
                S1 = Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "OdssList.txt"
                FileOpen(idx, S1, OpenMode.Random, , , Len(Ozu))

                ' The same size-divided-by-record-length count is used, this time with the
                ' OzuiClass record length.
                Dim OzuMax As Integer = FileLen(Drv & "\Vote6\" & Mid(Trim(teisu), 1, 4) & "\" & Mid(Trim(teisu), 5, 2) & "\" & Mid(Trim(teisu), 7, 2) & "OdssList.txt") / Len(Ozu)
                For I As Integer = 1 To OzuMax
                    FileGet(idx, Ozu, I)
                    ' Here the keys are compared as numbers taken from the first two characters of
                    ' each side, so "03" and "3" both give 3 and match. The sGr key is not part of
                    ' this match.
                    If Val(Strings.Left(Trim(Label172.Text), 2)) = Val(Strings.Left(Trim(Ozu.sBaj), 2)) And
                    Val(Strings.Left(Trim(Label173.Text), 2)) = Val(Strings.Left(Trim(Ozu.sRace), 2)) Then

                        ' Each result label holds the combination, two spaces, then the payout.
                        ' The colouring step reads back only the leading combination. If the file
                        ' or a matching record is missing, these labels stay empty.
                        Label224.Text = Trim(Ozu.sNfukuSBanAs1) & "  " & Trim(Ozu.sNfukuSHari1)
                        Label225.Text = Trim(Ozu.sNtanSBan1) & "  " & Trim(Ozu.sNtanSHari1)
                        Label226.Text = Trim(Ozu.sSfukuSBan1) & "  " & Trim(Ozu.sSfukuSHari1)
                        Label227.Text = Trim(Ozu.sStanSBan1) & "  " & Trim(Ozu.sStanSHari1)

                        ' The first matching result record ends the search.
                        Exit For
                    End If
                Next
                FileClose(idx)

            End If

            ' The pass visits controls in GroupBox1.Controls order, and the Fnken and Kaime steps
            ' depend on that order. A Kaime control is checked against the type from the most
            ' recent Fnken control already visited, held in teisu, which no longer holds the path
            ' text.
            For Each ctl In GroupBox1.Controls
                If ctl.Tag = "OzuH" Then
                    ' Ozu and Maisu fields holding zero or non-numeric text are blanked instead of
                    ' showing 0.
                    If Val(ctl.text) = 0 Then ctl.text = ""
                End If

                If ctl.Tag = "MisuH" Then
                    If Val(ctl.text) = 0 Then ctl.text = ""
                End If

                ' YsoMi controls are rounded to a whole number with Math.Round's default to-even
                ' rule, so 2.5 shows as 2 and 3.5 as 4. Non-numeric text becomes 0.
                If ctl.Tag = "YsoMi" Then ctl.Text = Val(Math.Round(Val(ctl.text), 0))

                ' A Fnken control's text is remembered, overwriting teisu, until the next Fnken
                ' control is reached.
                If ctl.Tag = "Fnken" Then teisu = Trim(ctl.Text)

                If ctl.Tag = "Kaime" And Trim(ctl.text) <> "" Then
                    ' Two-boat types compare against the first 3 characters of the result label
                    ' and three-boat types against the first 5. The Kaime text must be exactly
                    ' that width to match. Each starts black again and a match sets red.
                    ctl.ForeColor = Color.Black
                    ' When teisu names none of the four types, the Kaime control simply stays
                    ' black. For example, a Kaime text "1-2" with a 2-boat type matches a result
                    ' label starting "1-2  ".
                    If Trim(teisu) = "2連複" And Trim(ctl.text) = Strings.Left(Trim(Label224.Text), 3) Then ctl.ForeColor = Color.Red
                    If Trim(teisu) = "2連単" And Trim(ctl.text) = Strings.Left(Trim(Label225.Text), 3) Then ctl.ForeColor = Color.Red
                    If Trim(teisu) = "3連複" And Trim(ctl.text) = Strings.Left(Trim(Label226.Text), 5) Then ctl.ForeColor = Color.Red
                    If Trim(teisu) = "3連単" And Trim(ctl.text) = Strings.Left(Trim(Label227.Text), 5) Then ctl.ForeColor = Color.Red
                End If

            Next


        End If

    End Sub

End Class
