''' <summary>
''' The form splits the typed amount into notes and then shows that amount spelled out in words.
''' </summary>
Public Class Form1
    Dim total As Integer 'declarando a variavel de total
    Dim nota2 As Integer 'declarando a variavel da nota de 2
    Dim nota5 As Integer 'declarando a variavel da nota de 5
    Dim nota10 As Integer 'declarando a variavel da nota de 10
    Dim nota20 As Integer 'declarando a variavel da nota de 20
    Dim nota50 As Integer 'declarando a variavel da nota de 50
    Dim nota100 As Integer 'declarando a variavel da nota de 100

    Dim contador As Integer 'declarando a variavel contadora
    Dim tamanho As Integer 'declarando a variavel que conta o tamanho
    Dim numero As String 'declarando a variavel que define o numero
    Dim texto As String 'declarando a variavel que recebe o texto
    Dim unidade As Integer 'declarando a variavel que recebe a unidade do numero inserido
    Dim dezena As Integer 'declarando a variavel que recebe a dezena
    Dim centena As Integer 'declarando a variavel que recebe a centena
    Dim milhar As Integer 'declarando a variavel que recebe a milhar

    Dim separa As Integer 'declarando a variavel que separa o que esta escrito
    'Method que le o valor escrito em reais e passa por extenso
    Sub Extenso()
        ' The same whole amount that Button1_Click split into notes, read the same way.
        numero = CStr(CInt(Val(Me.tbValor.Text))) 'VARIAVEL NUMERO RECEBE AQUI E PASSA OS DADOS PARA SEPARA FIM
        tamanho = Len(numero) 'VARIAVEL TAMANHO RECEBE O VALOR DA VARIAVEL NUMERO E CONTA O TAMNHO DELE
        ' These are fields and keep their values between clicks. Without this reset, a shorter
        ' number would keep the higher digits of the previous one.
        unidade = 0
        dezena = 0
        centena = 0
        milhar = 0
        separa = 0


        ' Walks the string from its last character. The first character read is the units digit,
        ' then tens, hundreds and thousands. Characters before the last four set nothing.
        contador = tamanho
        While contador >= 1 ' ENQUANTO CONTADOR FOR MAIOR IGUAL 1, FAÇA...
            separa = (separa + 1)
            If separa = 1 Then
                unidade = Mid(numero, contador, 1)
            End If
            If separa = 2 Then
                dezena = Mid(numero, contador, 1)
            End If
            If separa = 3 Then
                centena = Mid(numero, contador, 1)
            End If
            If separa = 4 Then
                milhar = Mid(numero, contador, 1)
            End If

            contador = (contador - 1)
        End While

        ' The singular REAL is used only when the whole value equals 1.
        If Val(numero) = 1 Then ' verificar se o numero escrito é igual a 1
            texto = " REAL"
        Else
            texto = " REAIS"
        End If

        If unidade = 1 Then
            texto = "UM" & texto
        End If
        If unidade = 2 Then
            texto = "DOIS" & texto
        End If
        If unidade = 3 Then
            texto = "TRES" & texto
        End If
        If unidade = 4 Then
            texto = "QUATRO" & texto
        End If
        If unidade = 5 Then
            texto = "CINCO" & texto
        End If
        If unidade = 6 Then
            texto = "SEIS" & texto
        End If
        If unidade = 7 Then
            texto = "SETE" & texto
        End If
        If unidade = 8 Then
            texto = "OITO" & texto
        End If
        If unidade = 9 Then
            texto = "NOVE" & texto
        End If

        ' The teens replace texto entirely, so this block must run after the units block and
        ' before the tens block.
        If dezena = 1 Then ' SE DEZENA FOR IGUAL A 1, ENTÃO
            If unidade = 0 Then
                texto = "DEZ REAIS"
            End If
            If unidade = 1 Then
                texto = "ONZE REAIS"
            End If
            If unidade = 2 Then
                texto = "DOZE REAIS"
            End If
            If unidade = 3 Then
                texto = "TREZE REAIS"
            End If
            If unidade = 4 Then
                texto = "QUATORZE REAIS"
            End If
            If unidade = 5 Then
                texto = "QUINZE REAIS"
            End If
            If unidade = 6 Then
                texto = "DEZESSEIS REAIS"
            End If
            If unidade = 7 Then
                texto = "DEZESSETE REAIS"
            End If
            If unidade = 8 Then
                texto = "DEZOITO REAIS"
            End If
            If unidade = 9 Then
                texto = "DEZENOVE REAIS"
            End If
        End If ' FIM DA CONDIÇÃO

        ' The " E " joiner is added only when there is both a tens word and a units word. For 20
        ' no joiner is added; for 25 one is.
        If dezena > 1 And unidade > 0 Then
            texto = " E " & texto ' RECEBER ESSE VALOR
        End If

        If dezena = 2 Then
            texto = "VINTE " & texto ' RECEBER ESSE VALOR
        End If
        If dezena = 3 Then ' SE A VARIAVEL DEZENA FOR IGUAL A ESSE VALOR, ENTÃO VARIAVEL TEXTO RECEBE ESSE RESULTADO
            texto = "TRINTA " & texto
        End If
        If dezena = 4 Then
            texto = "QUARENTA " & texto
        End If
        If dezena = 5 Then
            texto = "CINQUENTA " & texto
        End If
        If dezena = 6 Then
            texto = "SESSENTA " & texto
        End If
        If dezena = 7 Then
            texto = "SETENTA " & texto
        End If
        If dezena = 8 Then
            texto = "OITENTA " & texto
        End If
        If dezena = 9 Then
            texto = "NOVENTA " & texto
        End If

        ' 100 alone is CEM. Any 1xx with lower digits is CENTO E followed by the rest.
        If centena = 1 Then ' SE CENTENA FOR IGUAL A 1, ENTAO SE DEZENA FOR IGUAL A 0 E UNIDADE IGUAL A 0
            If dezena = 0 And unidade = 0 Then ' TEXTO RECEBE ESSE RESULTADO
                texto = "CEM" & texto ' SENÃO TEXTO RECEBE O RESULTADO DO SEGUNTE BLOCO
            Else
                texto = "CENTO E " & texto
            End If
        Else
            If centena > 0 And (dezena > 0 Or unidade > 0) Then ' SE CENTENA FOR MAIOR QUE 0 E DEZENA OU UNIDADE FOR MAIOR DO QUE 0
                texto = "E " & texto ' TEXTO RECEBE ESSE RESULTADO
            End If
            If centena = 2 Then
                texto = "DUZENTOS " & texto
            End If
            If centena = 3 Then
                texto = "TREZENTOS " & texto
            End If
            If centena = 4 Then
                texto = "QUATROCENTOS " & texto
            End If
            If centena = 5 Then
                texto = "QUINHENTOS " & texto
            End If
            If centena = 6 Then
                texto = "SEISCENTOS " & texto
            End If
            If centena = 7 Then
                texto = "SETECENTOS " & texto
            End If
            If centena = 8 Then
                texto = "OITOCENTOS " & texto
            End If
            If centena = 9 Then
                texto = "NOVECENTOS " & texto
            End If
        End If

        ' When the hundreds are nonzero and the tens and units are both zero, no E is added before
        ' the hundreds. So 2100 becomes DOIS MIL CEM REAIS.
        If centena > 0 And dezena = 0 And unidade = 0 Then 'organizar corretamente o numero escrito por extenso
            texto = texto 'organizar corretamente o numero escrito por extenso
        Else
            If milhar > 0 And (centena > 0 Or dezena > 0 Or unidade > 0) Then
                texto = "E " & texto
            End If
        End If

        If milhar = 1 Then
            texto = "UM MIL " & texto
        End If
        If milhar = 2 Then
            texto = "DOIS MIL " & texto
        End If
        If milhar = 3 Then
            texto = "TRÊS MIL " & texto
        End If
        If milhar = 4 Then
            texto = "QUATRO MIL " & texto
        End If
        If milhar = 5 Then
            texto = "CINCO MIL " & texto
        End If
        If milhar = 6 Then
            texto = "SEIS MIL " & texto
        End If
        If milhar = 7 Then
            texto = "SETE MIL " & texto
        End If
        If milhar = 8 Then
            texto = "OITO MIL " & texto
        End If
        If milhar = 9 Then
            texto = "NOVE MIL " & texto
        End If
        MessageBox.Show(texto)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.tbValor.Text = ""
        Me.tb2.Text = ""
        Me.tb5.Text = ""
        Me.tb10.Text = ""
        Me.tb20.Text = ""
        Me.tb50.Text = ""
        Me.tb100.Text = ""

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val reads the leading numeric part of the text and returns 0 for empty text.
        ' A negative amount, or one beyond what an Integer holds, can't be split into notes.
        If Val(Me.tbValor.Text) < 0 Or Val(Me.tbValor.Text) > Integer.MaxValue Then
            MessageBox.Show("VALOR INVALIDO")
            Exit Sub
        End If
        total = Val(Me.tbValor.Text)
        ' Dividing Integers with / gives a Double, and storing it in an Integer rounds to nearest
        ' (ties to even) instead of truncating. For 150 this gives 1.5 → 2, so the check below is
        ' needed to bring the count back to 1. The same holds for every note size.
        nota100 = (total / 100)
        ' Caps the count at 10 notes of 100. Whatever is left over goes to the smaller notes,
        ' which have caps of 12, 20 and 20. The 5 and 2 notes have no cap.
        If nota100 > 10 Then
            nota100 = 10
        End If
        ' Rounding can overshoot by at most one note, so one decrement is enough. When the cap
        ' above applied, the product is already within total.
        If (nota100 * 100) > total Then
            nota100 = (nota100 - 1)
        End If

        ' A remainder of 1 or 3 can't be paid by the smaller notes, so one note fewer is given and
        ' they pay it together with that note's value. The same holds for every note size but 2.
        If nota100 > 0 And (total - (nota100 * 100) = 1 Or total - (nota100 * 100) = 3) Then
            nota100 = (nota100 - 1)
        End If
        Me.tb100.Text = Str(nota100)
        total = total - (nota100 * 100)

        nota50 = (total / 50)
        If nota50 > 12 Then
            nota50 = 12
        End If
        If (nota50 * 50) > total Then
            nota50 = (nota50 - 1)
        End If
        If nota50 > 0 And (total - (nota50 * 50) = 1 Or total - (nota50 * 50) = 3) Then
            nota50 = (nota50 - 1)
        End If
        Me.tb50.Text = Str(nota50)
        total = total - (nota50 * 50)

        nota20 = (total / 20)
        If nota20 > 20 Then
            nota20 = 20
        End If
        If (nota20 * 20) > total Then
            nota20 = (nota20 - 1)
        End If
        If nota20 > 0 And (total - (nota20 * 20) = 1 Or total - (nota20 * 20) = 3) Then
            nota20 = (nota20 - 1)
        End If
        Me.tb20.Text = Str(nota20)
        total = total - (nota20 * 20)

        nota10 = (total / 10)
        If nota10 > 20 Then
            nota10 = 20
        End If
        If (nota10 * 10) > total Then
            nota10 = (nota10 - 1)
        End If
        If nota10 > 0 And (total - (nota10 * 10) = 1 Or total - (nota10 * 10) = 3) Then
            nota10 = (nota10 - 1)
        End If
        Me.tb10.Text = Str(nota10)
        total = total - (nota10 * 10)

        nota5 = (total / 5)
        If (nota5 * 5) > total Then
            nota5 = (nota5 - 1)
        End If
        If nota5 > 0 And (total - (nota5 * 5) = 1 Or total - (nota5 * 5) = 3) Then
            nota5 = (nota5 - 1)
        End If
        Me.tb5.Text = Str(nota5)
        total = total - (nota5 * 5)

        nota2 = (total / 2)
        If (nota2 * 2) > total Then
            nota2 = (nota2 - 1)
        End If
        Me.tb2.Text = Str(nota2)
        total = total - (nota2 * 2)

        ' Extenso reads tbValor again rather than total, because by this point total holds only
        ' the remainder after the notes.
        Extenso()

    End Sub
End Class
