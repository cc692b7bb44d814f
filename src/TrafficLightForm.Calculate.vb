' Turns the questionnaire answers typed into Form2 into 29 scale scores and shows each one as a
' number and as a green, yellow or red light. Button1_Click does all the work in one pass. It
' first hides every shape in ShapeContainer1, then, scale by scale, reads that scale's boxes
' through Val, averages them, writes the mean to the matching ValueLabel and shows the light for
' its band. The answers are read from Form2 only at the moment of the click, so Form2 must hold
' them before Button1 is pressed. All scales share the same band limits, but which end counts as
' green differs from scale to scale.
Partial Public Class TrafficLightForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the 76 answers from Form2's boxes 1 to 76, groups them into 29 scale scores, each the
    ''' plain mean of its items, writes each score to ValueLabel1 to ValueLabel29 and shows one
    ''' light per scale. The earlier result's lights are hidden first, so clicking again after the
    ''' answers change leaves one light of each scale visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The scale steps below only ever call Show, so this loop is the one place a light is
        ' turned off; a light that should reset on each click has to be among
        ' ShapeContainer1.Shapes.
        For Each light In ShapeContainer1.Shapes
            light.Visible = False
        Next

        ' Val reads the leading number of the text and stops at the first character it cannot use,
        ' taking only a period as the decimal point, so "3.5" gives 3.5 and "4a" gives 4 whatever
        ' the system culture.
        Answer1 = Val(Form2.TextBox1.Text)
        Answer2 = Val(Form2.TextBox2.Text)
        Answer3 = Val(Form2.TextBox3.Text)
        ' The mean of three items is built as a sum of thirds; with answers 2, 3 and 3 it is 0.667
        ' + 1 + 1 = 2.667, which lands in the yellow band.
        EQ = (((Answer1) / 3) + ((Answer2) / 3) + ((Answer3) / 3))
        ' The score is put in the label by implicit conversion with no rounding, so a mean such as
        ' 8/3 shows its full run of digits.
        ValueLabel1.Text = EQ

        ' The three tests split the number line with no gap or overlap: below 2.333, above 3.664,
        ' and 2.333 to 3.664. With whole-number answers, a three-item mean of 7/3 is 2.3333, which
        ' is not below 2.333 and so shows yellow, while 11/3 is 3.6667 and shows red.
        If EQ < 2.333 Then
            GreenEqBox.Show()
        End If

        If EQ > 3.664 Then
            RedEqBox.Show()
        End If

        ' Both ends of the middle band are inclusive, so a score of exactly 2.333 or exactly 3.664
        ' lights yellow.
        If EQ >= 2.333 And EQ <= 3.664 Then
            YellowEqBox.Show()
        End If


        Answer4 = Val(Form2.TextBox4.Text)
        ' A one-item scale's score is the answer itself, so with whole numbers an answer of 1 or 2
        ' gives green, 3 gives yellow and 4 or more gives red for this scale.
        RT = (((Answer4)))
        ValueLabel2.Text = RT

        If RT < 2.333 Then
            GreenRtBox.Show()
        End If

        If RT > 3.664 Then
            RedRtBox.Show()
        End If

        If RT >= 2.333 And RT <= 3.664 Then
            YellowRtBox.Show()
        End If

        ' The boxes from 5 on are read through Val as well, so an empty or non-numeric box counts
        ' as 0 here too and the remaining scales are still scored.
        Answer5 = Val(Form2.TextBox5.Text)
        Answer6 = Val(Form2.TextBox6.Text)
        Answer7 = Val(Form2.TextBox7.Text)
        ' This is the same three-item mean as EQ; with answers 4, 4 and 3 the score is 11/3, about
        ' 3.667, just over 3.664, so the red light shows.
        EC = ((Answer5) / 3) + ((Answer6) / 3) + ((Answer7) / 3)
        ValueLabel3.Text = EC

        If EC < 2.333 Then
            GreenEcBox.Show()
        End If

        If EC > 3.664 Then
            RedEcBox.Show()
        End If

        If EC >= 2.333 And EC <= 3.664 Then
            YellowEcBox.Show()
        End If

        Answer8 = Val(Form2.TextBox8.Text)
        EE = (((Answer8)))
        ValueLabel4.Text = EE

        If EE < 2.333 Then
            GreenEeBox.Show()
        End If

        If EE > 3.664 Then
            RedEeBox.Show()
        End If

        If EE >= 2.333 And EE <= 3.664 Then
            YellowEeBox.Show()
        End If


        Answer9 = Val(Form2.TextBox9.Text)
        Answer10 = Val(Form2.TextBox10.Text)
        Answer11 = Val(Form2.TextBox11.Text)
        Answer12 = Val(Form2.TextBox12.Text)
        ' With whole-number answers a four-item mean moves in steps of 0.25; answers 2, 2, 3 and 2
        ' give 2.25, which is below 2.333.
        IT = ((Answer9) / 4) + ((Answer10) / 4) + ((Answer11) / 4) + ((Answer12) / 4)
        ValueLabel5.Text = IT

        ' For this scale the colours run the other way: a low score lights red and a high one
        ' green. The same reversed order holds for PD, PR, TP, RC, ASC, ASS, CT, QL, CV, JR, AE,
        ' ST, CLT, SAT and SG. EQ, RT, EC, EE, CL, CH, IL, CTF, PDO, BUR, STR, SD and CO light
        ' green when low.
        If IT < 2.333 Then
            RedItBox.Show()
        End If

        If IT > 3.664 Then
            GreenIT.Show()
        End If

        If IT >= 2.333 And IT <= 3.664 Then
            YellowIT.Show()
        End If


        Answer13 = Val(Form2.TextBox13.Text)
        Answer14 = Val(Form2.TextBox14.Text)
        Answer15 = Val(Form2.TextBox15.Text)
        PD = ((Answer13) / 3) + ((Answer14) / 3) + ((Answer15) / 3)
        ValueLabel6.Text = PD

        If PD < 2.333 Then
            RedPD.Show()
        End If

        If PD > 3.664 Then
            GreenPD.Show()
        End If

        If PD >= 2.333 And PD <= 3.664 Then
            YellowPD.Show()
        End If


        Answer16 = Val(Form2.TextBox16.Text)
        Answer17 = Val(Form2.TextBox17.Text)
        ' With whole-number answers a two-item mean moves in steps of 0.5, so it never falls
        ' strictly between 2.0 and 2.5. Answers 2 and 2 give 2.0 and red here, while 2 and 3 give
        ' 2.5 and yellow.
        PR = ((Answer16) / 2) + ((Answer17) / 2)
        ValueLabel7.Text = PR

        If PR < 2.333 Then
            RedPR.Show()
        End If

        If PR > 3.664 Then
            GreenPR.Show()
        End If

        If PR >= 2.333 And PR <= 3.664 Then
            YellowPR.Show()
        End If


        Answer18 = Val(Form2.TextBox18.Text)
        Answer19 = Val(Form2.TextBox19.Text)
        Answer20 = Val(Form2.TextBox20.Text)
        TP = ((Answer18) / 3) + ((Answer19) / 3) + ((Answer20) / 3)
        ValueLabel8.Text = TP

        If TP < 2.333 Then
            RedTP.Show()
        End If

        If TP > 3.664 Then
            GreenTP.Show()
        End If

        If TP >= 2.333 And TP <= 3.664 Then
            YellowTP.Show()
        End If

        Answer21 = Val(Form2.TextBox21.Text)
        Answer22 = Val(Form2.TextBox22.Text)
        Answer23 = Val(Form2.TextBox23.Text)
        RC = ((Answer21) / 3) + ((Answer22) / 3) + ((Answer23) / 3)
        ValueLabel9.Text = RC

        If RC < 2.333 Then
            RedRC.Show()
        End If

        If RC > 3.664 Then
            GreenRC.Show()
        End If

        If RC >= 2.333 And RC <= 3.664 Then
            YellowRC.Show()
        End If


        Answer24 = Val(Form2.TextBox24.Text)
        Answer25 = Val(Form2.TextBox25.Text)
        Answer26 = Val(Form2.TextBox26.Text)
        CL = ((Answer24) / 3) + ((Answer25) / 3) + ((Answer26) / 3)
        ValueLabel10.Text = CL

        ' CL returns to green for low scores and red for high ones, unlike the scales just before
        ' it.
        If CL < 2.333 Then
            GreenCL.Show()
        End If

        If CL > 3.664 Then
            RedCL.Show()
        End If

        If CL >= 2.333 And CL <= 3.664 Then
            YellowCL.Show()
        End If


        Answer27 = Val(Form2.TextBox27.Text)
        Answer28 = Val(Form2.TextBox28.Text)
        Answer29 = Val(Form2.TextBox29.Text)
        ASC = ((Answer27) / 3) + ((Answer28) / 3) + ((Answer29) / 3)
        ValueLabel11.Text = ASC

        If ASC < 2.333 Then
            RedASC.Show()
        End If

        If ASC > 3.664 Then
            GreenASC.Show()
        End If

        If ASC >= 2.333 And ASC <= 3.664 Then
            YellowASC.Show()
        End If

        Answer30 = Val(Form2.TextBox30.Text)
        Answer31 = Val(Form2.TextBox31.Text)
        Answer32 = Val(Form2.TextBox32.Text)
        ASS = ((Answer30) / 3) + ((Answer31) / 3) + ((Answer32) / 3)
        ValueLabel12.Text = ASS

        If ASS < 2.333 Then
            RedASS.Show()
        End If

        If ASS > 3.664 Then
            GreenASS.Show()
        End If

        If ASS >= 2.333 And ASS <= 3.664 Then
            YellowASS.Show()
        End If


        Answer33 = Val(Form2.TextBox33.Text)
        Answer34 = Val(Form2.TextBox34.Text)
        Answer35 = Val(Form2.TextBox35.Text)
        CT = ((Answer33) / 3) + ((Answer34) / 3) + ((Answer35) / 3)
        ValueLabel13.Text = CT

        If CT < 2.333 Then
            RedCT.Show()
        End If

        If CT > 3.664 Then
            GreenCT.Show()
        End If

        If CT >= 2.333 And CT <= 3.664 Then
            YellowCT.Show()
        End If


        Answer36 = Val(Form2.TextBox36.Text)
        Answer37 = Val(Form2.TextBox37.Text)
        Answer38 = Val(Form2.TextBox38.Text)
        Answer39 = Val(Form2.TextBox39.Text)
        ' QL is a four-item mean like IT; answers 4, 4, 4 and 3 give 3.75, above 3.664, which
        ' lights green for this scale.
        QL = ((Answer36) / 4) + ((Answer37) / 4) + ((Answer38) / 4) + ((Answer39) / 4)
        ValueLabel14.Text = QL

        If QL < 2.333 Then
            RedQL.Show()
        End If

        If QL > 3.664 Then
            GreenQL.Show()
        End If

        If QL >= 2.333 And QL <= 3.664 Then
            YellowQL.Show()
        End If


        Answer40 = Val(Form2.TextBox40.Text)
        Answer41 = Val(Form2.TextBox41.Text)
        Answer42 = Val(Form2.TextBox42.Text)
        CH = ((Answer40) / 3) + ((Answer41) / 3) + ((Answer42) / 3)
        ValueLabel15.Text = CH

        ' CH again shows green for a low score, like EQ and CL.
        If CH < 2.333 Then
            GreenCH.Show()
        End If

        If CH > 3.664 Then
            RedCH.Show()
        End If

        If CH >= 2.333 And CH <= 3.664 Then
            YellowCH.Show()
        End If


        Answer43 = Val(Form2.TextBox43.Text)
        Answer44 = Val(Form2.TextBox44.Text)
        Answer45 = Val(Form2.TextBox45.Text)
        CV = ((Answer43) / 3) + ((Answer44) / 3) + ((Answer45) / 3)
        ValueLabel16.Text = CV

        If CV < 2.333 Then
            RedCV.Show()
        End If

        If CV > 3.664 Then
            GreenCV.Show()
        End If

        If CV >= 2.333 And CV <= 3.664 Then
            YellowCV.Show()
        End If

        Answer46 = Val(Form2.TextBox46.Text)
        Answer47 = Val(Form2.TextBox47.Text)
        Answer48 = Val(Form2.TextBox48.Text)
        JR = ((Answer46) / 3) + ((Answer47) / 3) + ((Answer48) / 3)
        ValueLabel17.Text = JR

        If JR < 2.333 Then
            RedJR.Show()
        End If

        If JR > 3.664 Then
            GreenJR.Show()
        End If

        If JR >= 2.333 And JR <= 3.664 Then
            YellowJR.Show()
        End If


        Answer49 = Val(Form2.TextBox49.Text)
        Answer50 = Val(Form2.TextBox50.Text)
        ' Answers 4 and 4 give 4.0, above 3.664, which shows green for AE because its colours are
        ' reversed.
        AE = ((Answer49) / 2) + ((Answer50) / 2)
        ValueLabel18.Text = AE

        If AE < 2.333 Then
            RedAE.Show()
        End If

        If AE > 3.664 Then
            GreenAE.Show()
        End If

        If AE >= 2.333 And AE <= 3.664 Then
            YellowAE.Show()
        End If

        Answer51 = Val(Form2.TextBox51.Text)
        Answer52 = Val(Form2.TextBox52.Text)
        Answer53 = Val(Form2.TextBox53.Text)
        ST = ((Answer51) / 3) + ((Answer52) / 3) + ((Answer53) / 3)
        ValueLabel19.Text = ST

        If ST < 2.333 Then
            RedST.Show()
        End If

        If ST > 3.664 Then
            GreenST.Show()
        End If

        If ST >= 2.333 And ST <= 3.664 Then
            YellowST.Show()
        End If

        Answer54 = Val(Form2.TextBox54.Text)
        Answer55 = Val(Form2.TextBox55.Text)
        CLT = ((Answer54) / 2) + ((Answer55) / 2)
        ValueLabel20.Text = CLT

        If CLT < 2.333 Then
            RedCLT.Show()
        End If

        If CLT > 3.664 Then
            GreenCLT.Show()
        End If

        If CLT >= 2.333 And CLT <= 3.664 Then
            YellowCLT.Show()
        End If

        Answer56 = Val(Form2.TextBox56.Text)
        Answer57 = Val(Form2.TextBox57.Text)
        Answer58 = Val(Form2.TextBox58.Text)
        Answer59 = Val(Form2.TextBox59.Text)
        SAT = ((Answer56) / 4) + ((Answer57) / 4) + ((Answer58) / 4) + ((Answer59) / 4)
        ValueLabel21.Text = SAT

        If SAT < 2.333 Then
            RedSAT.Show()
        End If

        If SAT > 3.664 Then
            GreenSAT.Show()
        End If

        If SAT >= 2.333 And SAT <= 3.664 Then
            YellowSAT.Show()
        End If

        Answer60 = Val(Form2.TextBox60.Text)
        ' IL and the SG scale after it are both single answers but read in opposite directions: an
        ' answer of 2 lights green for IL and red for SG.
        IL = ((Answer60))
        ValueLabel22.Text = IL

        If IL < 2.333 Then
            GreenIL.Show()
        End If

        If IL > 3.664 Then
            RedIL.Show()
        End If

        If IL >= 2.333 And IL <= 3.664 Then
            YellowIL.Show()
        End If

        Answer61 = Val(Form2.TextBox61.Text)
        SG = ((Answer61))
        ValueLabel23.Text = SG

        If SG < 2.333 Then
            RedSG.Show()
        End If

        If SG > 3.664 Then
            GreenSG.Show()
        End If

        If SG >= 2.333 And SG <= 3.664 Then
            YellowSG.Show()
        End If

        Answer62 = Val(Form2.TextBox62.Text)
        Answer63 = Val(Form2.TextBox63.Text)
        Answer64 = Val(Form2.TextBox64.Text)
        CTF = ((Answer62) / 3) + ((Answer63) / 3) + ((Answer64) / 3)
        ValueLabel24.Text = CTF

        If CTF < 2.333 Then
            GreenCTF.Show()
        End If

        If CTF > 3.664 Then
            RedCTF.Show()
        End If

        If CTF >= 2.333 And CTF <= 3.664 Then
            YellowCTF.Show()
        End If

        Answer65 = Val(Form2.TextBox65.Text)
        Answer66 = Val(Form2.TextBox66.Text)
        ' PDO, BUR, STR and SD are two-item means that show green when low. Their light names mix
        ' styles, such as GreenPDO beside PdoRedLight and g_STR, so each band's control must be
        ' looked up by the name used here.
        PDO = ((Answer65) / 2) + ((Answer66) / 2)
        ValueLabel25.Text = PDO

        If PDO < 2.333 Then
            GreenPDO.Show()
        End If

        If PDO > 3.664 Then
            PdoRedLight.Show()
        End If

        If PDO >= 2.333 And PDO <= 3.664 Then
            PdoYellowLight.Show()
        End If

        Answer67 = Val(Form2.TextBox67.Text)
        Answer68 = Val(Form2.TextBox68.Text)
        BUR = ((Answer67) / 2) + ((Answer68) / 2)
        ValueLabel26.Text = BUR

        If BUR < 2.333 Then
            BurGreenLight.Show()
        End If

        If BUR > 3.664 Then
            BurRedLight.Show()
        End If

        If BUR >= 2.333 And BUR <= 3.664 Then
            BurYellowLight.Show()
        End If

        Answer69 = Val(Form2.TextBox69.Text)
        Answer70 = Val(Form2.TextBox70.Text)
        STR = ((Answer69) / 2) + ((Answer70) / 2)
        ValueLabel27.Text = STR

        If STR < 2.333 Then
            g_STR.Show()
        End If

        If STR > 3.664 Then
            r_STR.Show()
        End If

        If STR >= 2.333 And STR <= 3.664 Then
            y_STR.Show()
        End If

        Answer71 = Val(Form2.TextBox71.Text)
        Answer72 = Val(Form2.TextBox72.Text)
        SD = ((Answer71) / 2) + ((Answer72) / 2)
        ValueLabel28.Text = SD

        If SD < 2.333 Then
            SdGreenLight.Show()
        End If

        If SD > 3.664 Then
            SdRedLight.Show()
        End If

        If SD >= 2.333 And SD <= 3.664 Then
            SdYellowLight.Show()
        End If

        Answer73 = Val(Form2.TextBox73.Text)
        Answer74 = Val(Form2.TextBox74.Text)
        Answer75 = Val(Form2.TextBox75.Text)
        Answer76 = Val(Form2.TextBox76.Text)
        ' CO, the last scale, takes the last four boxes; answers 3, 4, 4 and 4 give 3.75, above
        ' 3.664, and light CoRedLight.
        CO = ((Answer73) / 4) + ((Answer74) / 4) + ((Answer75) / 4) + ((Answer76) / 4)
        ValueLabel29.Text = CO

        If CO < 2.333 Then
            CoGreenLight.Show()
        End If

        If CO > 3.664 Then
            CoRedLight.Show()
        End If

        If CO >= 2.333 And CO <= 3.664 Then
            CoYellowLight.Show()
        End If


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub ValueLabel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueLabel9.Click

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click

    End Sub

    Private Sub YellowLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YellowEqBox.Click, YellowRtBox.Click, YellowEcBox.Click, YellowEeBox.Click, YellowIT.Click, YellowPD.Click, YellowPR.Click, YellowTP.Click, YellowRC.Click, YellowCL.Click, YellowASC.Click, YellowASS.Click, YellowCT.Click, YellowQL.Click, YellowCH.Click, YellowCV.Click, YellowJR.Click, YellowAE.Click, YellowST.Click, YellowCLT.Click, YellowSAT.Click, YellowSG.Click, YellowIL.Click, YellowCTF.Click, PdoYellowLight.Click, BurYellowLight.Click, y_STR.Click, CoYellowLight.Click, SdYellowLight.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Only this form is closed; Form2 and the text in its boxes are not touched here.
        Me.Close()

    End Sub

    Private Sub ValueLabel13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueLabel13.Click

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub

    Private Sub PrintDocument1_PrintPage_1(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub PrintDocument1_PrintPage_2(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub
End Class
