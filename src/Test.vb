''' <summary>
''' A timed multiple-choice quiz form. Load resets the score counters held in Module1 and disables
''' the three answer buttons. Button2 then starts Timer1, enables the answers and shows the first
''' question. Each answer click stores its button number in Qz, and Vyhodnoceni compares it with Qp,
''' updates spravne or spatne and calls DalsiOtazka, which draws one of 51 built-in questions at
''' random and sets Qp for it. The sixteenth call to DalsiOtazka ends the run, so fifteen questions
''' are answered, and closing the form by any route shows TestStatistika.
''' </summary>
Public Class Test
    ''' <summary>
    ''' Elapsed-time counters shown on L_min and L_sec; Test_Load sets them to zero and Timer1_Tick
    ''' advances them.
    ''' </summary>
    Dim minuta, sekunda As Integer
    ''' <summary>
    ''' These have no declared type, so each holds an Object. limit counts DalsiOtazka calls, nahoda
    ''' holds the drawn question number, Qp holds the number (1 to 3) of the button with the right
    ''' answer, and Qz holds the number of the button the user clicked.
    ''' </summary>
    Dim nahoda, limit, Qp, Qz

    Private Sub Test_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This handler runs on every close, whether from Button1, from DalsiOtazka after the last
        ' question, or from any other close, so TestStatistika appears in each case.
        TestStatistika.Show()
    End Sub

    Private Sub Test_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fixes the form size each time it loads.
        Width = 603
        Height = 476

        ' spravne and spatne live in Module1 rather than on the form, so they keep their values
        ' after this form closes; resetting them here starts each run of the quiz at zero.
        Module1.spravne = 0
        Module1.spatne = 0
        ' limit goes back to 0 so that the first DalsiOtazka call from Button2 makes it 1.
        limit = 0
        L_min.Text = "00"
        L_sec.Text = "00"
        L_spravne.Text = "0"
        L_spatne.Text = "0"
        minuta = 0
        sekunda = 0
        ' The answer buttons stay disabled until Button2 starts the quiz, so no answer can be
        ' scored before any question is shown.
        Ans1.Enabled = False
        Ans2.Enabled = False
        Ans3.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Carries seconds into minutes. When sekunda is 59, the tick sets it to 0 and adds one to
        ' minuta, so 60 ticks show 1 and 0, and 65 ticks show 1 and 5. Whether a tick lasts one
        ' second depends on Timer1's Interval.
        If sekunda = 59 Then
            minuta = minuta + 1
            sekunda = 0
        Else : sekunda = sekunda + 1
        End If

        ' The Integers convert implicitly to text without a leading zero, so after a tick a label
        ' reads "5" rather than "05".
        L_sec.Text = sekunda
        L_min.Text = minuta
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Because the timer starts here, the clock measures time from the first question rather
        ' than from when the form opened.
        Timer1.Enabled = True
        Ans1.Enabled = True
        Ans2.Enabled = True
        Ans3.Enabled = True

        ' This first call raises limit from 0 to 1 and fills in the first question.
        DalsiOtazka()
    End Sub

    ''' <summary>
    ''' Advances the quiz by one question. It counts the call in limit and stops after fifteen
    ''' questions; otherwise it clears Qp and Qz and fills RichTextBox1 and the three answer
    ''' captions for a randomly drawn question. Button2 calls it once, and Vyhodnoceni calls it
    ''' after each answer.
    ''' </summary>
    Sub DalsiOtazka()
        limit = limit + 1

        ' Trace: Button2 gives limit 1, and each answer calls back here. The answer to the
        ' fifteenth question therefore makes limit 16, which ends the quiz before a sixteenth
        ' question is drawn.
        If (limit > 15) Then
            ' The timer stops before Close so the time labels freeze at the final value. Exit Sub
            ' keeps the question code below from running on a closing form.
            Timer1.Enabled = False
            Me.Close()
            Exit Sub
        End If

        ' Both are cleared before the draw, so every branch below must set Qp to 1, 2 or 3; Qz is
        ' set again by whichever answer button is clicked.
        Qz = 0
        Qp = 0

        ' Randomize seeds Rnd from the system timer. Rnd returns a value from 0 up to but not
        ' including 1, so nahoda is a whole number from 0 to 50. For example, Rnd() = 0.999 gives
        ' Int(50.949) = 50.
        Randomize()
        nahoda = Int((50 - 0 + 1) * Rnd())

        ' Each number from 0 to 50 has exactly one branch in this chain of independent If blocks,
        ' so each call sets exactly one question. In every branch, Qp must equal the position of
        ' the correct caption among Ans1, Ans2 and Ans3; reordering the captions without changing
        ' Qp would make a different button score as correct. The question text comes from the
        ' Otazky resources Q00 to Q50, which match nahoda.
        If nahoda = 0 Then
            RichTextBox1.Text = My.Resources.Otazky.Q00
            Qp = 1
            Ans1.Text = "Periodicky vysychající koryto řeky"
            Ans2.Text = "Místo v poušti s vyvěrající vodou"
            Ans3.Text = "Hlava státu v Íránu"
        End If
        If nahoda = 1 Then
            RichTextBox1.Text = My.Resources.Otazky.Q01
            ' Only a few branches put a picture on PB1. The others leave whatever PB1 already
            ' shows, which after any answer is the placeholder set by Vyhodnoceni.
            PB1.BackgroundImage = My.Resources.Resource1.turkyne
            Qp = 2
            Ans1.Text = "Jemen"
            Ans2.Text = "Turecko"
            Ans3.Text = "Afghánistán"
        End If
        If nahoda = 2 Then
            RichTextBox1.Text = My.Resources.Otazky.Q02
            Qp = 3
            Ans1.Text = "Oblast s vyššími srážkami"
            Ans2.Text = "Suché říční koryto"
            Ans3.Text = "Izolovaná oblast vegetace v poušti"
        End If
        If nahoda = 3 Then
            RichTextBox1.Text = My.Resources.Otazky.Q03
            Qp = 1
            Ans1.Text = "Malá Asie"
            Ans2.Text = "Pyrenejský"
            Ans3.Text = "Turecký"
        End If
        If nahoda = 4 Then
            RichTextBox1.Text = My.Resources.Otazky.Q04
            Qp = 2
            Ans1.Text = "Velký Atlas"
            Ans2.Text = "Arabský poloostrov"
            Ans3.Text = "Pobřeží Středozemního moře"
        End If
        If nahoda = 5 Then
            RichTextBox1.Text = My.Resources.Otazky.Q05
            Qp = 3
            Ans1.Text = "Místo bez návratu"
            Ans2.Text = "Poušť smrti"
            Ans3.Text = "Pustá končina"
        End If
        If nahoda = 6 Then
            RichTextBox1.Text = My.Resources.Otazky.Q06
            Qp = 1
            Ans1.Text = "Desalinace"
            Ans2.Text = "Insalinace"
            Ans3.Text = "Odsalinace"
        End If
        If nahoda = 7 Then
            RichTextBox1.Text = My.Resources.Otazky.Q07
            Qp = 2
            Ans1.Text = "Středozemního moře"
            Ans2.Text = "Perského zálivu"
            Ans3.Text = "Rudého moře"
        End If
        If nahoda = 8 Then
            RichTextBox1.Text = My.Resources.Otazky.Q08
            Qp = 3
            Ans1.Text = "Subtropický"
            Ans2.Text = "Tropický suchý"
            Ans3.Text = "Subtropický suchý"
        End If
        If nahoda = 9 Then
            RichTextBox1.Text = My.Resources.Otazky.Q09
            Qp = 3
            Ans1.Text = "Subtropický suchý"
            Ans2.Text = "Tropický"
            Ans3.Text = "Subtropický"
        End If
        If nahoda = 10 Then
            RichTextBox1.Text = My.Resources.Otazky.Q10
            Qp = 1
            Ans1.Text = "Tropický suchý"
            Ans2.Text = "Subtropický suchý"
            Ans3.Text = "Subtropický"
        End If
        If nahoda = 11 Then
            RichTextBox1.Text = My.Resources.Otazky.Q11
            Qp = 2
            Ans1.Text = "Teplá suchá léta, deštivé zimy"
            Ans2.Text = "Velké rozdíly teplot, málo srážek"
            Ans3.Text = "Nižší teploty, málo srážek"
        End If
        If nahoda = 12 Then
            RichTextBox1.Text = My.Resources.Otazky.Q12
            Qp = 1
            Ans1.Text = "Teplá suchá léta, deštivé zimy"
            Ans2.Text = "Velké rozdíly teplot, málo srážek"
            Ans3.Text = "Nižší teploty, málo srážek"
        End If
        If nahoda = 13 Then
            RichTextBox1.Text = My.Resources.Otazky.Q13
            Qp = 1
            Ans1.Text = "Nižší teploty, málo srážek"
            Ans2.Text = "Teplá suchá léta, deštivé zimy"
            Ans3.Text = "Velké rozdíly teplot, málo srážek"
        End If
        If nahoda = 14 Then
            RichTextBox1.Text = My.Resources.Otazky.Q14
            Qp = 2
            Ans1.Text = "Malá Asie"
            Ans2.Text = "Arabský poloostrov"
            Ans3.Text = "Pyrenejský"
        End If
        If nahoda = 15 Then
            RichTextBox1.Text = My.Resources.Otazky.Q15
            Qp = 3
            Ans1.Text = "Spojené arabské emiráty"
            Ans2.Text = "Omán"
            Ans3.Text = "Jemen"
        End If
        If nahoda = 16 Then
            RichTextBox1.Text = My.Resources.Otazky.Q16
            Qp = 1
            Ans1.Text = "...jihu Izraele"
            Ans2.Text = "...jihu Sýrie"
            Ans3.Text = "...východě Egypta"
        End If
        If nahoda = 17 Then
            RichTextBox1.Text = My.Resources.Otazky.Q17
            Qp = 1
            Ans1.Text = "Jordán"
            Ans2.Text = "Eufrat"
            Ans3.Text = "Tigris"
        End If
        If nahoda = 18 Then
            RichTextBox1.Text = My.Resources.Otazky.Q18
            Qp = 2
            Ans1.Text = "Černé moře"
            Ans2.Text = "Rudé moře"
            Ans3.Text = "Kaspické moře"
        End If
        If nahoda = 19 Then
            RichTextBox1.Text = My.Resources.Otazky.Q19
            PB1.BackgroundImage = My.Resources.Resource1.Rijad
            Qp = 3
            Ans1.Text = "Ankara"
            Ans2.Text = "Praha"
            Ans3.Text = "Rijád"
        End If
        If nahoda = 20 Then
            RichTextBox1.Text = My.Resources.Otazky.Q20
            PB1.BackgroundImage = My.Resources.Resource1.Teherán
            Qp = 3
            Ans1.Text = "Ho Či Minovo město"
            Ans2.Text = "Ankara"
            Ans3.Text = "Teherán"
        End If
        If nahoda = 21 Then
            RichTextBox1.Text = My.Resources.Otazky.Q21
            Qp = 2
            Ans1.Text = "Atlas"
            Ans2.Text = "Pamír"
            Ans3.Text = "Zagros"
        End If
        If nahoda = 22 Then
            RichTextBox1.Text = My.Resources.Otazky.Q22
            PB1.BackgroundImage = My.Resources.Resource1.londyn
            Qp = 1
            Ans1.Text = "Londýn"
            Ans2.Text = "Rijád"
            Ans3.Text = "Tripolis"
        End If
        If nahoda = 23 Then
            RichTextBox1.Text = My.Resources.Otazky.Q23
            Qp = 3
            Ans1.Text = "Jemen"
            Ans2.Text = "Irák"
            Ans3.Text = "Írán"
        End If
        If nahoda = 24 Then
            RichTextBox1.Text = My.Resources.Otazky.Q24
            Qp = 2
            Ans1.Text = "Maroko"
            Ans2.Text = "Afghánistán"
            Ans3.Text = "Súdán"
        End If
        If nahoda = 25 Then
            RichTextBox1.Text = My.Resources.Otazky.Q25
            Qp = 1
            Ans1.Text = "Bahrajn"
            Ans2.Text = "Spojené arabské emiráty"
            Ans3.Text = "Irák"
        End If
        If nahoda = 26 Then
            RichTextBox1.Text = My.Resources.Otazky.Q26
            Qp = 2
            Ans1.Text = "Írán"
            Ans2.Text = "Izrael"
            Ans3.Text = "Kuvajt"
        End If
        If nahoda = 27 Then
            RichTextBox1.Text = My.Resources.Otazky.Q27
            Qp = 3
            Ans1.Text = "Kuvajt"
            Ans2.Text = "Libye"
            Ans3.Text = "Libanon"
        End If
        If nahoda = 28 Then
            RichTextBox1.Text = My.Resources.Otazky.Q28
            Qp = 3
            Ans1.Text = "Sýrie"
            Ans2.Text = "Spojené státy americké"
            Ans3.Text = "Írán"
        End If
        If nahoda = 29 Then
            RichTextBox1.Text = My.Resources.Otazky.Q29
            Qp = 2
            Ans1.Text = "Zvýšování vlivu náboženských hodnot a institucí"
            Ans2.Text = "Potlačování vlivu náboženských hodnot a institucí"
            Ans3.Text = "Systém islámského náboženského práva"
        End If
        If nahoda = 30 Then
            RichTextBox1.Text = My.Resources.Otazky.Q30
            Qp = 3
            Ans1.Text = "Systém křesťanského náboženského práva"
            Ans2.Text = "Systém židovského náboženského práva"
            Ans3.Text = "Systém islámského náboženského práva"
        End If
        If nahoda = 31 Then
            RichTextBox1.Text = My.Resources.Otazky.Q31
            Qp = 1
            Ans1.Text = "Bůh"
            Ans2.Text = "Víra"
            Ans3.Text = "bůh"
        End If
        If nahoda = 32 Then
            RichTextBox1.Text = My.Resources.Otazky.Q32
            Qp = 2
            Ans1.Text = "Arabsky"
            Ans2.Text = "Fársí"
            Ans3.Text = "Paštunsky"
        End If
        If nahoda = 33 Then
            RichTextBox1.Text = My.Resources.Otazky.Q33
            PB1.BackgroundImage = My.Resources.Resource1.Afghanistan
            Qp = 3
            Ans1.Text = "Japonsko"
            Ans2.Text = "Turecko"
            Ans3.Text = "Afghánistán"
        End If
        If nahoda = 34 Then
            RichTextBox1.Text = My.Resources.Otazky.Q34
            PB1.BackgroundImage = My.Resources.Resource1.Bahrajn
            Qp = 2
            Ans1.Text = "Západní Sahara"
            Ans2.Text = "Bahrajn"
            Ans3.Text = "Turecko"
        End If
        If nahoda = 35 Then
            RichTextBox1.Text = My.Resources.Otazky.Q35
            Qp = 1
            Ans1.Text = "muslimové (šíité)"
            Ans2.Text = "muslimové (sunnité)"
            Ans3.Text = "kopští křesťané"
        End If
        If nahoda = 36 Then
            RichTextBox1.Text = My.Resources.Otazky.Q36
            Qp = 2
            Ans1.Text = "Alžírsko"
            Ans2.Text = "Tunisko"
            Ans3.Text = "Libye"
        End If
        If nahoda = 37 Then
            RichTextBox1.Text = My.Resources.Otazky.Q37
            Qp = 1
            Ans1.Text = "Sinajský poloostrov"
            Ans2.Text = "Pásmo Gazy"
            Ans3.Text = "Golanské výšiny"
        End If
        If nahoda = 38 Then
            RichTextBox1.Text = My.Resources.Otazky.Q38
            Qp = 3
            Ans1.Text = "Luxor"
            Ans2.Text = "Gíza"
            Ans3.Text = "Tripolis"
        End If
        If nahoda = 39 Then
            RichTextBox1.Text = My.Resources.Otazky.Q39
            Qp = 1
            Ans1.Text = "250 mm"
            Ans2.Text = "200 mm"
            Ans3.Text = "150 mm"
        End If
        If nahoda = 40 Then
            RichTextBox1.Text = My.Resources.Otazky.Q40
            Qp = 2
            Ans1.Text = "křemičitý písek"
            Ans2.Text = "slané jezero"
            Ans3.Text = "kamenitá poušť"
        End If
        If nahoda = 41 Then
            RichTextBox1.Text = My.Resources.Otazky.Q41
            PB1.BackgroundImage = My.Resources.Resource1.afghanistan50
            Qp = 2
            Ans1.Text = "Írán"
            Ans2.Text = "Afghánistán"
            Ans3.Text = "Alžírsko"
        End If
        If nahoda = 42 Then
            RichTextBox1.Text = My.Resources.Otazky.Q42
            Qp = 3
            Ans1.Text = "RAF"
            Ans2.Text = "Hizballáh"
            Ans3.Text = "Al-Kajda"
        End If
        If nahoda = 43 Then
            RichTextBox1.Text = My.Resources.Otazky.Q43
            Qp = 3
            Ans1.Text = "Irácko-Íránská válka"
            Ans2.Text = "Operace Pouštní bouře"
            Ans3.Text = "Sovětská okupace Afghánistánu"
        End If
        If nahoda = 44 Then
            RichTextBox1.Text = My.Resources.Otazky.Q44
            Qp = 2
            Ans1.Text = "Země orientu"
            Ans2.Text = "Země, kde vychází slunce"
            Ans3.Text = "Pouštní krajina"
        End If
        If nahoda = 45 Then
            RichTextBox1.Text = My.Resources.Otazky.Q45
            Qp = 1
            Ans1.Text = "Diaspora"
            Ans2.Text = "Sionismus"
            Ans3.Text = "Antisemitismus"
        End If
        If nahoda = 46 Then
            RichTextBox1.Text = My.Resources.Otazky.Q46
            Qp = 2
            Ans1.Text = "Jásir Arafat"
            Ans2.Text = "Theodor Herzl"
            Ans3.Text = "Adolf Eichmann"
        End If
        If nahoda = 47 Then
            RichTextBox1.Text = My.Resources.Otazky.Q47
            Qp = 3
            Ans1.Text = "Izrael"
            Ans2.Text = "Jemen"
            Ans3.Text = "Spojené arabské emiráty"
        End If
        If nahoda = 48 Then
            RichTextBox1.Text = My.Resources.Otazky.Q48
            Qp = 1
            Ans1.Text = "Švýcarsko"
            Ans2.Text = "Španělsko"
            Ans3.Text = "Bulharsko"
        End If
        If nahoda = 49 Then
            RichTextBox1.Text = My.Resources.Otazky.Q49
            Qp = 2
            Ans1.Text = "serir"
            Ans2.Text = "hamada"
            Ans3.Text = "erg"
        End If
        ' 50 is the highest value the draw yields, so this branch closes the chain and no drawn
        ' number is left without a question.
        If nahoda = 50 Then
            RichTextBox1.Text = My.Resources.Otazky.Q50
            Qp = 3
            Ans1.Text = "Mauritánie"
            Ans2.Text = "Maroko"
            Ans3.Text = "Tunisko"
        End If

    End Sub

    ''' <summary>
    ''' Scores the clicked answer against the current question and moves on. It relies on Qz having
    ''' just been set by one of the Ans click handlers, and on Qp still holding the value
    ''' DalsiOtazka set for the question on screen.
    ''' </summary>
    Sub Vyhodnoceni()
        ' The two tests are complementary, so each answer adds exactly one to either spravne or
        ' spatne. For example, Qp 2 with Qz 2 adds to spravne, while Qp 2 with Qz 3 adds to
        ' spatne.
        If Qp = Qz Then
            spravne = spravne + 1
            L_spravne.Text = spravne
        End If
        If Qp <> Qz Then
            spatne = spatne + 1
            L_spatne.Text = spatne
        End If
        ' Resetting the picture before the next draw stops an image from a picture question from
        ' staying beside a question that sets none.
        PB1.BackgroundImage = My.Resources.Resource1.placeholder
        ' This call chains the quiz: it either shows the next question or, after the fifteenth
        ' answer, closes the form.
        DalsiOtazka()
    End Sub

    ''' <summary>
    ''' Each handler records its own fixed position, 1, 2 or 3, and Qp is compared against that
    ''' number; the button captions play no part in scoring.
    ''' </summary>
    Private Sub Ans1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ans1.Click
        Qz = 1
        Vyhodnoceni()
    End Sub

    ''' <summary>
    ''' Works like Ans1_Click, with position 2.
    ''' </summary>
    Private Sub Ans2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ans2.Click
        Qz = 2
        Vyhodnoceni()
    End Sub

    ''' <summary>
    ''' Works the same way, with position 3. The three positions must stay distinct, or two buttons
    ''' would score alike.
    ''' </summary>
    Private Sub Ans3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ans3.Click
        Qz = 3
        Vyhodnoceni()
    End Sub
End Class
