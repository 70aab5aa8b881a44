' Validates form fields and collects failure messages in one shared, growing text instead of
' throwing. Each Validar function returns True when the value passes and adds a message through
' erros when it fails. The number, date, length and required-field checks fail without an explicit
' Return, so they return the Boolean default False. ValidarCPF returns False explicitly. A caller
' can run several checks and then read erros to show every problem at once.
Namespace ZALTETOR
Public Class clsValidar
	Private listaErros As String
	Public Property erros() As String
		Get
			Return listaErros
		End Get
		Set(ByVal Value As String)
			' The setter appends rather than replaces, and adds a separator line after each
			' message; nothing here clears the text, so an instance keeps every message it has
			' recorded.
			listaErros &= Value
			listaErros &= vbCr & "==================================" & vbCr
		End Set
	End Property


	Public Function ValidarNumero(ByVal valor As String, _
	ByVal campo As String) As Boolean
		If Not IsNumeric(Trim(valor)) Then
			erros = campo & ": Somente números"
		Else
			Return True
		End If
	End Function


	Public Function ValidarData(ByVal valor As String, _
	ByVal campo As String) As Boolean
		If Not IsDate(Trim(valor)) Then
			erros = campo & ": Data inválida"
		Else
			Return True
		End If
	End Function


	Public Function ValidarTamanho(ByVal valor As String, _
	ByVal campo As String, _
	ByVal tamanhoMax As Integer, _
	ByVal tamanhoMin As Integer) As Boolean
		If valor.Length > tamanhoMax Or valor.Length < tamanhoMin Then
			erros = campo & ": Qtd caracter no máximo de " & tamanhoMax & " e mínimo de " & tamanhoMin
		Else
			Return True
		End If
	End Function


	Public Function ValidarCampoObrigatorio(ByVal valor As String, _
	ByVal campo As String, ByVal tamanho As Integer) As Boolean
		' A value fails if it is blank after trimming, starts with a dot, or is shorter than
		' tamanho; the length test uses the untrimmed value.
		If Trim(valor) = "" Or Left(Trim(valor), 1) = "." Or valor.Length < tamanho Then
			erros = campo & ": Campo obrigatório ou preenchimento inválido"
		Else
			Return True
		End If
	End Function


	''' <summary>
	''' These formatted numbers have all digits equal. They are rejected by ValidarCPF because the
	''' check-digit test below would accept them: for digit d, both computed check digits come out
	''' as d.
	''' </summary>
	Private dadosArray As String() = _
	New String() _
	{"111.111.111-11", _
	"222.222.222-22", _
	"333.333.333-33", _
	"444.444.444-44", _
	"555.555.555-55", _
	"666.666.666-66", _
	"777.777.777-77", _
	"888.888.888-88", _
	"999.999.999-99"}


	Public Function ValidarCPF(ByVal cpf As String) As Boolean

		Dim d1, xx, nCount, resto As Integer

		cpf = cpf.Trim()
		For xx = 0 To dadosArray.Length - 1
			' The input must be exactly 14 characters long, matching the ddd.ddd.ddd-dd layout;
			' the separators are not checked, only skipped by position below.
			If Not (cpf.Length = 14) Or (dadosArray(xx).Equals(cpf)) Then
				erros = "CPF: CPF inválido"
				Return False
			End If
		Next

		' Drops the characters at positions 3, 7 and 11, which leaves the 11 digits.
		cpf = cpf.Substring(0, 3) & cpf.Substring(4, 3) & cpf.Substring(8, 3) & cpf.Substring(12)

		For nCount = 0 To 1
			d1 = 0
			' The first pass weights the nine base digits from 10 down to 2. The second pass
			' weights ten digits, including the first check digit, from 11 down to 2.
			For xx = 0 To 8 + nCount
				d1 = d1 + Val(cpf.Substring(xx, 1)) * (10 + nCount - xx)
			Next xx
			' This is 11 minus the sum modulo 11. For a sum of 100, 100 - 9*11 = 1 gives 10, which
			' the next line turns into 0.
			resto = 11 - (d1 - Int(d1 / 11) * 11)
			If resto = 10 Or resto = 11 Then resto = 0
			If resto <> Val(cpf.Substring(9 + nCount, 1)) Then
				erros = "CPF: CPF inválido"
				Return False
			End If
		Next
		Return True
	End Function

    Public Function BuscarCodigo(ByVal tabela As String, ByVal chave As String) As String

        Return ""
    End Function

    Public Function ValidarExportacao() As Boolean

        Return True
    End Function
End Class
End Namespace
