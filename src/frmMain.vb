' Sizes the longitudinal steel for a rectangular concrete section under a bending moment and an
' axial force. Loading the form hides the results and preselects the material and bar combo boxes.
' Button2 reads the inputs, derives the design strengths, the reduced moment and the normalized
' moment mi, then gets omega1 and omega2 from fitted formulas. It turns these into steel areas As1
' and As2, applies the minimum and maximum limits, counts bars and fills GroupBox1. Every
' intermediate value is a class field that only this handler sets.
Imports System.Math
Public Class frmMain
    Dim Msds, Msd, Nsd, b, h, ep, d, fck, fcd, fyk, fyd, fctm, diam, darea As Double
    Dim mi, omega1, omega2, As1, As2, asmin, asmax, rmin, rmax, barno1, barno2 As Double


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Results stay hidden until a calculation succeeds, and each early exit hides them again
        ' so old numbers are not shown.
        GroupBox1.Visible = False
        ' These defaults make sure each Select Case in Button2 finds a selection on the first run.
        cmbfck.SelectedIndex = 3
        cmbfyk.SelectedIndex = 1
        cmbdiam.SelectedIndex = 2

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' Val gives 0 for text it cannot parse, so empty boxes become zero.
        ep = Val(txtcov.Text)
        Msd = Val(txtMsd.Text)
        Nsd = Val(txtNsd.Text)
        b = Val(txtwidth.Text)
        h = Val(txtheight.Text)
        ' The diameter is read in mm, which is why darea divides it by 10 to get cm2.
        diam = cmbdiam.SelectedItem


        Select Case cmbfyk.SelectedIndex

            Case 0 : fyk = 220

            Case 1 : fyk = 400

            Case 2 : fyk = 500

        End Select


        Select Case cmbfck.SelectedIndex

            Case 0 : fck = 16 : fctm = 1.9
            Case 1 : fck = 20 : fctm = 2.2
            Case 2 : fck = 25 : fctm = 2.6
            Case 3 : fck = 30 : fctm = 2.9

        End Select



        ' For example, a 16 mm bar gives 3.14 * 1.6^2 / 4 = 2.0096, rounded to 2.01 cm2.
        darea = Round(3.14 * (diam / 10) ^ 2 / 4, 2)
        fyd = fyk / 1.15
        fcd = fck / 1.5

        d = h - ep

        ' This is the moment about the tension steel. The /100 turns kN times cm into kNm, and a
        ' positive Nsd lowers it.
        Msds = Msd - Nsd * ((h / 2) - ep) / 100

        ' The factor 1000 fits kNm, cm and MPa. For example, b=25, d=45, Msd=100, Nsd=0 and fcd=20
        ' give 100000 / 1012500 = 0.09877.
        mi = Round((Msds * 1000) / (b * d * d * fcd), 5)
        Select Case fyk
            '=================================================S220=================================================================                        
            Case 220
                ' ep/d picks the band, and the first matching Case wins at shared limits. Above
                ' 0.225 no band matches, and the mi >= 0.33 branch below stops there.
                Select Case (ep / d)
                    Case 0 To 0.075
                        omega1 = 1.0513 * mi + 0.0977
                        omega2 = 1.0541 * mi - 0.3377
                    Case 0.075 To 0.125
                        omega1 = 1.1121 * mi + 0.0882
                        omega2 = 1.1112 * mi - 0.3664
                    Case 0.125 To 0.175
                        omega1 = 1.1939 * mi + 0.0691
                        omega2 = 1.1592 * mi - 0.3908
                    Case 0.175 To 0.225
                        omega1 = 1.2986 * mi + 0.0405
                        omega2 = 1.1979 * mi - 0.4109
                End Select
                '=================================================S400=================================================================
            Case 400

                Select Case (ep / d)

                    Case 0 To 0.075 : omega1 = 1.0513 * mi + 0.0977 : omega2 = 1.0541 * mi - 0.3377

                    Case 0.075 To 0.125 : omega1 = 1.1121 * mi + 0.0882 : omega2 = 1.1112 * mi - 0.3664

                    Case 0.125 To 0.175 : omega1 = 1.1809 * mi + 0.0672 : omega2 = 1.1717 * mi - 0.3884

                    Case 0.175 To 0.225 : omega1 = 1.2551 * mi + 0.0426 : omega2 = 1.2476 * mi - 0.4138

                End Select

                '=================================================S500=================================================================

            Case 500

                Select Case (ep / d)

                    Case 0 To 0.075 : omega1 = 1.0537 * mi + 0.0919 : omega2 = 1.0532 * mi - 0.3324

                    Case 0.075 To 0.125 : omega1 = 1.1117 * mi + 0.0735 : omega2 = 1.1125 * mi - 0.3511

                    Case 0.125 To 0.175 : omega1 = 1.1765 * mi + 0.0532 : omega2 = 1.1748 * mi - 0.3706

                    Case 0.175 To 0.225 : omega1 = 1.2495 * mi + 0.0304 : omega2 = 1.2505 * mi - 0.3944

                End Select

        End Select


        ' From mi = 0.33 upward, compression steel is needed, and both omegas come from the band
        ' chosen above.
        If mi >= 0.33 Then

            If ep / d > 0.225 Then GroupBox1.Visible = False : MsgBox("Για μ ≥ 0.33 οι τιμές ω1, ω2 δίνονται έως d2/d = 0.225.") : Exit Sub
            ' The Nsd*10/fyd term converts the axial force in kN into the extra tension area in
            ' cm2.
            As1 = (omega1 * b * d * fcd / fyd) + (Nsd * 10 / fyd)
            As2 = omega2 * b * d * fcd / fyd

        ElseIf mi > 0.01 Then

            ' Between 0.01 and 0.33, one cubic fit gives omega1 whatever the steel grade, and no
            ' compression steel is used.
            omega1 = 8.3708 * (mi ^ 3) - 2.6563 * (mi ^ 2) + 1.3936 * mi - 0.0104
            As1 = (omega1 * b * d * fcd / fyd) + (Nsd * 10 / fyd)
            omega2 = 0
            As2 = 0

        Else
            omega1 = mi
            As1 = (omega1 * b * d * fcd / fyd) + (Nsd * 10 / fyd)
            omega2 = 0
            As2 = 0

        End If

        ' For example, fctm=2.9 and fyd=347.83 give 1.45/347.83, rounded to 0.004169, so asmin is
        ' 4.69 cm2 for b=25 and d=45.
        rmin = Round((0.5 * fctm) / fyd, 6)
        rmax = 0.04

        asmin = Round(rmin * b * d, 2)
        asmax = Round(rmax * b * d, 2)

        ' As1 is raised to the minimum before the maximum check, so the limit is tested on the
        ' area that will be reported.
        If As1 < asmin Then As1 = asmin
        If As1 > asmax Then GroupBox1.Visible = False : MsgBox("Ο απαιτούμενος οπλισμός As1 = " & Round(As1, 2) & " cm2 υπερβαίνει το As1,max = " & asmax & " cm2: η διατομή δεν επαρκεί.") : Exit Sub

        ' One bar is always added. For example, 6.2 / 2.01 = 3.08 gives Int 3 + 1 = 4 bars, or
        ' 8.04 cm2.
        barno1 = Int(As1 / darea) + 1
        barno2 = Int(As2 / darea) + 1

        GroupBox1.Visible = True

        lblm.Text = "μ = " & mi
        lblomega1.Text = "ω1 = " & Round(omega1, 4)
        lblomega2.Text = "ω2 = " & Round(omega2, 4)
        lbld2d.Text = "d2/d = " & Round((ep / d), 2)
        lblrmin.Text = "ρmin = " & Round(rmin * 100, 2) & "%"
        lblrmax.Text = "ρmax = " & Round(rmax * 100, 2) & "%"
        lblasmin.Text = "Ελάχιστος οπλισμός ανοίγματος As1,min = " & asmin & " cm2"
        lblasmax.Text = "Μέγιστος οπλισμός ανοίγματος As1,max = " & asmax & " cm2"
        lblas1.Text = "Εφελκυόμενος οπλισμός As1 = " & Round(As1, 2) & " cm2"
        lblas2.Text = "Θλιβόμενος οπλισμός As2 = " & Round(As2, 2) & " cm2"
        lblas1req.Text = barno1 & "Φ" & diam & " = (" & Round(barno1 * darea, 2) & " cm2)"
        lblas2req.Text = barno2 & "Φ" & diam & " = (" & Round(barno2 * darea, 2) & " cm2)"

        ' When As2 is zero, barno2 still comes out as 1, so the compression labels are hidden
        ' instead.
        If As2 = 0 Then
            lblas2.Visible = False
            lblas2req.Visible = False
        Else
            lblas2.Visible = True
            lblas2req.Visible = True
        End If


    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
