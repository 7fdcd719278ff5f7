''' <summary>
''' Fills the grid text box with the numbers 1 to 90 in random order, then each TIR call shows the
''' next one, with LBL_TIR counting draws; RAZ_TIR clears that count and reshuffles.
''' </summary>
Module TirageAuto

    Sub PRETIR()

        Dim Retour, nb As Integer

        Dim numeros As New ArrayList
        numeros.Clear()
        Main.txtGrille.Text = ""
        Randomize()
        nb = 1
        Do
            ' Rnd is below 1, so the rounded value falls between 1 and 90.
            Retour = CInt(Rnd() * (90 - 1) + 1)
            If Not (numeros.Contains(Retour)) Then
                numeros.Add(Retour)
                nb = nb + 1
                If nb > 90 Then Exit Do
            End If
        Loop
        For Each element In numeros
            Main.txtGrille.Text += element & vbCrLf
        Next
        Main.txtGrille.Refresh()

    End Sub

    Public Sub TIR()
        Dim lignes() As String

        If Main.LBL_TIR.Text = "90" Then
            Main.LBL_TIR.Visible = False
            Main.PNL_TIR.Visible = False
        End If

        Dim rang As Integer
        rang = Val(Main.LBL_TIR.Text) + 1
        Main.LBL_TIR.Text = rang
        lignes = Split(Main.txtGrille.Text, vbCrLf)

        Main.LBL_AFFICH.Text = lignes(rang - 1)

    End Sub

    Sub RAZ_TIR()

        Main.LBL_TIR.Text = ""
        PRETIR()

    End Sub

End Module
