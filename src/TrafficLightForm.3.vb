Partial Public Class TrafficLightForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the 76 answers from Form2's boxes 1 to 76, groups them into 29 scale scores, each the
    ''' plain mean of its items, writes each score to ValueLabel1 to ValueLabel29 and shows one
    ''' light per scale. The earlier result's lights are hidden first, so clicking again after the
    ''' answers change leaves one light of each scale visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        For Each light In ShapeContainer1.Shapes
            light.Visible = False
        Next

        ' Val reads only a leading number, so an empty or non-numeric box counts as 0 and falls in
        ' the low band.
        Duration1 = Val(Form2.TextBox1.Text)
        Duration2 = Val(Form2.TextBox2.Text)
        Duration3 = Val(Form2.TextBox3.Text)
        ' Dividing each answer by the item count and then summing gives the mean. For example, 2,
        ' 3 and 4 give 3.0, which is yellow. Whole-number answers over three items can give 7/3 ≈
        ' 2.3333, which is not below 2.333 and so is yellow, or 11/3 ≈ 3.6667, which is above
        ' 3.664 and so is red.
        EQ = (((Duration1) / 3) + ((Duration2) / 3) + ((Duration3) / 3))
        ValueLabel1.Text = EQ

        ' The bands are below 2.333, from 2.333 to 3.664 inclusive, and above 3.664. The three
        ' tests exclude each other, so each score lights exactly one box. For this scale a low
        ' score is green.
        If EQ < 2.333 Then
            GreenEqBox.Show()
        End If

        If EQ > 3.664 Then
            RedEqBox.Show()
        End If

        If EQ >= 2.333 And EQ <= 3.664 Then
            YellowEqBox.Show()
        End If


        Duration4 = Val(Form2.TextBox4.Text)
        ' This is a single-item scale, so the score is the answer itself: 2 is green, 3 is yellow
        ' and 4 is red.
        RT = (((Duration4)))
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
        Duration5 = Val(Form2.TextBox5.Text)
        Duration6 = Val(Form2.TextBox6.Text)
        Duration7 = Val(Form2.TextBox7.Text)
        EC = ((Duration5) / 3) + ((Duration6) / 3) + ((Duration7) / 3)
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

        Duration8 = Val(Form2.TextBox8.Text)
        EE = (((Duration8)))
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


        Duration9 = Val(Form2.TextBox9.Text)
        Duration10 = Val(Form2.TextBox10.Text)
        Duration11 = Val(Form2.TextBox11.Text)
        Duration12 = Val(Form2.TextBox12.Text)
        ' A mean over four items moves in steps of 0.25. For example, 2, 2, 2, 3 gives 2.25, which
        ' is red, and 4, 4, 4, 3 gives 3.75, which is green.
        IT = ((Duration9) / 4) + ((Duration10) / 4) + ((Duration11) / 4) + ((Duration12) / 4)
        ValueLabel5.Text = IT

        ' The colours run the other way for IT, PD, PR, TP, RC, ASC, ASS, CT, QL, CV, JR, AE, ST,
        ' CLT, SAT and SG: a low score is red and a high score is green. Each scale's light names
        ' must stay matched to its direction.
        If IT < 2.333 Then
            RedItBox.Show()
        End If

        If IT > 3.664 Then
            GreenIT.Show()
        End If

        If IT >= 2.333 And IT <= 3.664 Then
            YellowIT.Show()
        End If


        Duration13 = Val(Form2.TextBox13.Text)
        Duration14 = Val(Form2.TextBox14.Text)
        Duration15 = Val(Form2.TextBox15.Text)
        PD = ((Duration13) / 3) + ((Duration14) / 3) + ((Duration15) / 3)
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


        Duration16 = Val(Form2.TextBox16.Text)
        Duration17 = Val(Form2.TextBox17.Text)
        ' A mean over two items moves in steps of 0.5. A score of 2.0 is red, 2.5 and 3.5 are
        ' yellow, and 4.0 is green.
        PR = ((Duration16) / 2) + ((Duration17) / 2)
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


        Duration18 = Val(Form2.TextBox18.Text)
        Duration19 = Val(Form2.TextBox19.Text)
        Duration20 = Val(Form2.TextBox20.Text)
        TP = ((Duration18) / 3) + ((Duration19) / 3) + ((Duration20) / 3)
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

        Duration21 = Val(Form2.TextBox21.Text)
        Duration22 = Val(Form2.TextBox22.Text)
        Duration23 = Val(Form2.TextBox23.Text)
        RC = ((Duration21) / 3) + ((Duration22) / 3) + ((Duration23) / 3)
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


        Duration24 = Val(Form2.TextBox24.Text)
        Duration25 = Val(Form2.TextBox25.Text)
        Duration26 = Val(Form2.TextBox26.Text)
        CL = ((Duration24) / 3) + ((Duration25) / 3) + ((Duration26) / 3)
        ValueLabel10.Text = CL

        ' CL goes back to low meaning green, high meaning red.
        If CL < 2.333 Then
            GreenCL.Show()
        End If

        If CL > 3.664 Then
            RedCL.Show()
        End If

        If CL >= 2.333 And CL <= 3.664 Then
            YellowCL.Show()
        End If


        Duration27 = Val(Form2.TextBox27.Text)
        Duration28 = Val(Form2.TextBox28.Text)
        Duration29 = Val(Form2.TextBox29.Text)
        ASC = ((Duration27) / 3) + ((Duration28) / 3) + ((Duration29) / 3)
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

        Duration30 = Val(Form2.TextBox30.Text)
        Duration31 = Val(Form2.TextBox31.Text)
        Duration32 = Val(Form2.TextBox32.Text)
        ASS = ((Duration30) / 3) + ((Duration31) / 3) + ((Duration32) / 3)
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


        Duration33 = Val(Form2.TextBox33.Text)
        Duration34 = Val(Form2.TextBox34.Text)
        Duration35 = Val(Form2.TextBox35.Text)
        CT = ((Duration33) / 3) + ((Duration34) / 3) + ((Duration35) / 3)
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


        Duration36 = Val(Form2.TextBox36.Text)
        Duration37 = Val(Form2.TextBox37.Text)
        Duration38 = Val(Form2.TextBox38.Text)
        Duration39 = Val(Form2.TextBox39.Text)
        QL = ((Duration36) / 4) + ((Duration37) / 4) + ((Duration38) / 4) + ((Duration39) / 4)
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


        Duration40 = Val(Form2.TextBox40.Text)
        Duration41 = Val(Form2.TextBox41.Text)
        Duration42 = Val(Form2.TextBox42.Text)
        CH = ((Duration40) / 3) + ((Duration41) / 3) + ((Duration42) / 3)
        ValueLabel15.Text = CH

        ' CH also treats a low score as green.
        If CH < 2.333 Then
            GreenCH.Show()
        End If

        If CH > 3.664 Then
            RedCH.Show()
        End If

        If CH >= 2.333 And CH <= 3.664 Then
            YellowCH.Show()
        End If


        Duration43 = Val(Form2.TextBox43.Text)
        Duration44 = Val(Form2.TextBox44.Text)
        Duration45 = Val(Form2.TextBox45.Text)
        CV = ((Duration43) / 3) + ((Duration44) / 3) + ((Duration45) / 3)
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

        Duration46 = Val(Form2.TextBox46.Text)
        Duration47 = Val(Form2.TextBox47.Text)
        Duration48 = Val(Form2.TextBox48.Text)
        JR = ((Duration46) / 3) + ((Duration47) / 3) + ((Duration48) / 3)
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


        Duration49 = Val(Form2.TextBox49.Text)
        Duration50 = Val(Form2.TextBox50.Text)
        AE = ((Duration49) / 2) + ((Duration50) / 2)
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

        Duration51 = Val(Form2.TextBox51.Text)
        Duration52 = Val(Form2.TextBox52.Text)
        Duration53 = Val(Form2.TextBox53.Text)
        ST = ((Duration51) / 3) + ((Duration52) / 3) + ((Duration53) / 3)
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

        Duration54 = Val(Form2.TextBox54.Text)
        Duration55 = Val(Form2.TextBox55.Text)
        CLT = ((Duration54) / 2) + ((Duration55) / 2)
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

        Duration56 = Val(Form2.TextBox56.Text)
        Duration57 = Val(Form2.TextBox57.Text)
        Duration58 = Val(Form2.TextBox58.Text)
        Duration59 = Val(Form2.TextBox59.Text)
        SAT = ((Duration56) / 4) + ((Duration57) / 4) + ((Duration58) / 4) + ((Duration59) / 4)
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

        Duration60 = Val(Form2.TextBox60.Text)
        IL = ((Duration60))
        ValueLabel22.Text = IL

        ' IL is a single item where a low score is green.
        If IL < 2.333 Then
            GreenIL.Show()
        End If

        If IL > 3.664 Then
            RedIL.Show()
        End If

        If IL >= 2.333 And IL <= 3.664 Then
            YellowIL.Show()
        End If

        Duration61 = Val(Form2.TextBox61.Text)
        SG = ((Duration61))
        ValueLabel23.Text = SG

        ' SG is a single item where a low score is red.
        If SG < 2.333 Then
            RedSG.Show()
        End If

        If SG > 3.664 Then
            GreenSG.Show()
        End If

        If SG >= 2.333 And SG <= 3.664 Then
            YellowSG.Show()
        End If

        Duration62 = Val(Form2.TextBox62.Text)
        Duration63 = Val(Form2.TextBox63.Text)
        Duration64 = Val(Form2.TextBox64.Text)
        CTF = ((Duration62) / 3) + ((Duration63) / 3) + ((Duration64) / 3)
        ValueLabel24.Text = CTF

        ' From CTF to CO, every scale treats a low score as green and a high score as red.
        If CTF < 2.333 Then
            GreenCTF.Show()
        End If

        If CTF > 3.664 Then
            RedCTF.Show()
        End If

        If CTF >= 2.333 And CTF <= 3.664 Then
            YellowCTF.Show()
        End If

        Duration65 = Val(Form2.TextBox65.Text)
        Duration66 = Val(Form2.TextBox66.Text)
        PDO = ((Duration65) / 2) + ((Duration66) / 2)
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

        Duration67 = Val(Form2.TextBox67.Text)
        Duration68 = Val(Form2.TextBox68.Text)
        BUR = ((Duration67) / 2) + ((Duration68) / 2)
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

        Duration69 = Val(Form2.TextBox69.Text)
        Duration70 = Val(Form2.TextBox70.Text)
        STR = ((Duration69) / 2) + ((Duration70) / 2)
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

        Duration71 = Val(Form2.TextBox71.Text)
        Duration72 = Val(Form2.TextBox72.Text)
        SD = ((Duration71) / 2) + ((Duration72) / 2)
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

        Duration73 = Val(Form2.TextBox73.Text)
        Duration74 = Val(Form2.TextBox74.Text)
        Duration75 = Val(Form2.TextBox75.Text)
        Duration76 = Val(Form2.TextBox76.Text)
        CO = ((Duration73) / 4) + ((Duration74) / 4) + ((Duration75) / 4) + ((Duration76) / 4)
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

    Private Sub L9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueLabel9.Click

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click

    End Sub

    ''' <summary>
    ''' One empty handler is shared by all 29 yellow lights, so clicking a yellow light does
    ''' nothing.
    ''' </summary>
    Private Sub RectangleShape3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YellowEqBox.Click, YellowRtBox.Click, YellowEcBox.Click, YellowEeBox.Click, YellowIT.Click, YellowPD.Click, YellowPR.Click, YellowTP.Click, YellowRC.Click, YellowCL.Click, YellowASC.Click, YellowASS.Click, YellowCT.Click, YellowQL.Click, YellowCH.Click, YellowCV.Click, YellowJR.Click, YellowAE.Click, YellowST.Click, YellowCLT.Click, YellowSAT.Click, YellowSG.Click, YellowIL.Click, YellowCTF.Click, PdoYellowLight.Click, BurYellowLight.Click, y_STR.Click, CoYellowLight.Click, SdYellowLight.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' This closes only this results form.
        Me.Close()

    End Sub

    Private Sub L13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueLabel13.Click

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
