''' <summary>
''' Serves as a paediatric anaesthesia drug reference. Five button handlers each read the chosen
''' name from their own combo box and write a fixed French dosage text into TextBox1, and a sixth
''' button closes the form. TextBox1 is the only state the handlers share, so the last button
''' clicked decides what it shows. No dose is computed: every figure is a literal in the code. The
''' buttons can be clicked in any order, and no handler depends on another having run first.
''' </summary>
Public Class pharmaco


    ''' <summary>
    ''' Closes the form without saving anything, so whatever TextBox1 shows is discarded.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub

    ''' <summary>
    ''' Compares ComboBox3's text with four drug names. The If blocks are independent rather than
    ''' ElseIf, but the names all differ, so at most one fires. If the text matches none of them,
    ''' for example an empty selection or a typed name spelled differently, TextBox1 keeps whatever
    ''' the previous click put there.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox3.Text = "Propofol" Then
            TextBox1.Text = "PROPOFOL" + vbCrLf + vbCrLf + "Posologie > 1 mois à 3 ans : 5 mk/kg " + vbCrLf + "Posologie 3 ans -> puberté : 2 à 5 mg/Kg , entretien : 15mg/kg/h"
        End If
        If ComboBox3.Text = "Ketamine" Then
            TextBox1.Text = "KETAMINE" + vbCrLf + vbCrLf + "Posologie < 1 mois : 2 mg/Kg" + vbCrLf + "Posologie > 1 mois à 3 ans : 3 à 4 mg/Kh" + vbCrLf + "Posologie 3ans -> puberté : 3 mg/Kh"
        End If
        If ComboBox3.Text = "Thiopental" Then
            TextBox1.Text = "THIOPENTAL" + vbCrLf + vbCrLf + "Posologie < 1 mois : 3 à 5 mg/Kg" + vbCrLf + "Posologie > 1 mois à 3 ans : 5 à 10 mg/Kh" + vbCrLf + "Posologie 3ans -> puberté : 5 à 8 mg/Kh"
        End If
        If ComboBox3.Text = "Etomidate" Then
            TextBox1.Text = "ETOMIDATE" + vbCrLf + vbCrLf + "Posologie < 1 mois : Pas d'AMM" + vbCrLf + "Posologie > 1 mois à 3 ans : 0,2 à 0,4 mg/Kh" + vbCrLf + "Posologie 3ans -> puberté : 0,2 à 0,4 mg/Kh"
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern for ComboBox2. A match depends only on these literal keys, not on
    ''' the heading text that gets written. Renaming an item in ComboBox2 therefore means changing
    ''' the matching literal here too.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox2.Text = "Alfentanil" Then
            TextBox1.Text = "ALFENTANYL" + vbCrLf + vbCrLf + "Posologie 20 à 25 µg/Kg" + vbCrLf + "Reinjections 5 µg/Kg"
        End If
        If ComboBox2.Text = "Fentanyl" Then
            TextBox1.Text = "FENTANYL" + vbCrLf + vbCrLf + "Posologie : 1 à 5 µg/Kg" + vbCrLf + "Reinjection 1 µg/Kg"
        End If
        If ComboBox2.Text = "Sufentanil" Then
            TextBox1.Text = "SUFENTANIL" + vbCrLf + vbCrLf + "Posologie : 0,2 à 1 µg/Kg" + vbCrLf + "Reinjection 0,1 à 0,5 µg/Kg"
        End If
        If ComboBox2.Text = "Rémifentanil" Then
            TextBox1.Text = "REMIFENTANIL" + vbCrLf + vbCrLf + "Posologie : 1 à 2 µg/Kg en 30 mn" + vbCrLf + "Entretien PSE 0,2 à 0,3 µg/Kg/min µg/Kg"
        End If
    End Sub

    ''' <summary>
    ''' Handles seven names from ComboBox1. Five of them give an intubation dose, a reinjection dose
    ''' and a time to 95% recovery. The remaining two have their own layouts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "Atracurium" Then
            TextBox1.Text = "ATRACURIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,5 mg/Kg" + vbCrLf + "Re injection : 0,1 à 0,2 mg/kg toute les 20 à 40 mn" + vbCrLf + "Récupération à 95% après dose d'IOT : 60 à 90 mn"
        End If
        If ComboBox1.Text = "Rocuronium" Then
            TextBox1.Text = "ROCURONIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,2 mg/Kg" + vbCrLf + "Re injection : 0,1 à 0,15 mg/kg toute les 40 à 60 mn" + vbCrLf + "Récupération à 95% après dose d'IOT : 60 à 90 mn"
        End If
        If ComboBox1.Text = "Mivacurium" Then
            TextBox1.Text = "MIVACURIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,2 mg/Kg" + vbCrLf + "Re injection : 0,1 mg/kg toute les 10 à 15 mn" + vbCrLf + "Récupération à 95% après dose d'IOT : 20 à 40 mn"
        End If
        If ComboBox1.Text = "Vecuronium" Then
            TextBox1.Text = "VECURONIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,1 mg/Kg" + vbCrLf + "Re injection : 0,1 mg/kg toute les 60 à 130 mn" + vbCrLf + "Récupération à 95% après dose d'IOT : 60 à 120 mn"
        End If
        ' Succinylcholine gets a single line whose dose depends on age: 2 mg/kg up to 3 years,
        ' then 1 mg/kg. It has no reinjection or recovery line.
        If ComboBox1.Text = "Succinylcholine" Then
            TextBox1.Text = "SUCCINYLCHOLINE" + vbCrLf + vbCrLf + "Dose pour IOT : 2 mg/Kg jusqu'à 3 ans, puis 1mg/Kg"

        End If
        If ComboBox1.Text = "Pancuronium" Then
            TextBox1.Text = "PANCURONIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,1 mg/Kg" + vbCrLf + "Re injection : 0,01 à 0,03 mg/kg" + vbCrLf + "Récupération à 95% après dose d'IOT : 150 à 300 mn"
        End If

        ' Cisatracurium's recovery figure is measured at 25% of T1 instead of 95%. Its dose line
        ' states that it applies from 1 month of age.
        If ComboBox1.Text = "Cisatracurium" Then
            TextBox1.Text = "CISATRACURIUM" + vbCrLf + vbCrLf + "Dose pour IOT : 0,15 mg/Kg (A partir de 1 mois)" + vbCrLf + "Re injection : 0,02 à 0,03 mg/kg" + vbCrLf + "Récupération à de 25% de T1 après dose d'IOT : 40 à 50 mn (30 mn si induction à 0,1 mg/Kg)"
        End If
    End Sub

    ''' <summary>
    ''' ComboBox4 mixes unrelated drugs, so the texts differ in shape. Adrénaline and Paracétamol
    ''' are keyed with accented spellings that the combo text must reproduce. Their texts are headed
    ''' by the indication rather than the drug name.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ComboBox4.Text = "Midazolam" Then
            TextBox1.Text = "MIDAZOLAM" + vbCrLf + vbCrLf + "Posologie < 1 mois : Non recommandé" + vbCrLf + "Posologie > 1mois à 3 ans : 0,2 mg/Kg (IR : 0,2 à 0,3 mg/Kg)" + vbCrLf + "Posologie de 3 ans > puberté : 0,2 mg/Kg (IR : 0,2 à 0,3 mg/Kg , Oral : 0,5 mg/Kg))"
        End If
        If ComboBox4.Text = "Atropine" Then
            TextBox1.Text = "ATROPINE" + vbCrLf + vbCrLf + "Posologie < 1 mois : 20 µg/Kg" + vbCrLf + "Posologie > 1mois à 3 ans : 10 µg/Kg" + vbCrLf + "Posologie de 3 ans > puberté : 10 µg/Kg"
        End If
        If ComboBox4.Text = "Adrénaline" Then
            TextBox1.Text = "Arrêt cardiaque en pédiatrie" + vbCrLf + vbCrLf + "Posologie 10 µg.kg-1 en  IV et IO, et 100 µg/Kg en intra trachéal (CEE : 4 J.Kg-1) SFAR / SRLF 2006" + vbCrLf + vbCrLf + "Choc anaphylactique : 0,01 mg/kg (SFAR 2001)"
        End If
        If ComboBox4.Text = "Paracétamol" Then
            TextBox1.Text = "Analgésie" + vbCrLf + "Posologie 15mg/kg" + vbCrLf + "max : 60mg/kg/24h" + vbCrLf + vbCrLf + "Antipyrétique" + vbCrLf + "Posologie 5 à 10 mg/kg "
        End If

    End Sub


    ''' <summary>
    ''' Shows MAC values in 100% oxygen by age band for three volatile agents. The Sevoflurane text
    ''' has no newborn row, while the other two include one.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComboBox5.Text = "Isoflurane" Then
            TextBox1.Text = "ISOFLURANE" + vbCrLf + vbCrLf + "MAC en 100% d'O²" + vbCrLf + "N-né : 1,6%" + vbCrLf + "0 à 6 mois : 1,9%" + vbCrLf + "6 à 12 mois : 1,8%" + vbCrLf + "36 à 60 mois : 1,6%" + vbCrLf + "Adulte : 1,15%"
        End If
        If ComboBox5.Text = "Sevoflurane" Then
            TextBox1.Text = "SEVOFLURANE" + vbCrLf + vbCrLf + "MAC en 100% d'O²" + vbCrLf + "0 à 6 mois : 3,1%" + vbCrLf + "6 à 12 mois : 2,7%" + vbCrLf + "36 à 60 mois : 2,5%" + vbCrLf + "Adulte : 1,7 à 2%"
        End If
        If ComboBox5.Text = "Desflurane" Then
            TextBox1.Text = "DESFLURANE" + vbCrLf + vbCrLf + "MAC en 100% d'O²" + vbCrLf + "N-né : 9,2%" + vbCrLf + "0 à 6 mois : 9,4%" + vbCrLf + "6 à 12 mois : 9,9%" + vbCrLf + "36 à 60 mois : 8,6%" + vbCrLf + "Adulte : 6%"
        End If
    End Sub



End Class
