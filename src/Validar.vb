''' <summary>
''' The checks behind Form1: each one matches the whole text, exactly as typed, with a regular
''' expression. Spaces are not trimmed, so a value with stray spaces is invalid, and empty text is
''' invalid too.
''' </summary>
Public Class Validar

    ''' <summary>CEP: 5 digits, an optional hyphen, 3 digits.</summary>
    Public Shared Function isValidCep(ByVal cep As String) As Boolean
        Return Regex.IsMatch(cep, "^[0-9]{5}-?[0-9]{3}\z")
    End Function

    ''' <summary>
    ''' CNPJ: 14 digits, plain or as 00.000.000/0000-00, not all equal, with both check digits
    ''' right (modulo 11, weights running 2 to 9 from the right).
    ''' </summary>
    Public Shared Function isValidCNPJ(ByVal cnpj As String) As Boolean
        If Not Regex.IsMatch(cnpj, "^([0-9]{2}\.[0-9]{3}\.[0-9]{3}/[0-9]{4}-[0-9]{2}|[0-9]{14})\z") Then Return False
        Dim digitos As String = Regex.Replace(cnpj, "[^0-9]", "")
        If Regex.IsMatch(digitos, "^(.)\1*\z") Then Return False
        For n As Integer = 12 To 13
            Dim soma As Integer = 0
            For i As Integer = 0 To n - 1
                soma += Val(digitos(i)) * ((n - 1 - i) Mod 8 + 2)
            Next
            Dim resto As Integer = soma Mod 11
            If Val(digitos(n)) <> If(resto < 2, 0, 11 - resto) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' CPF: 11 digits, plain or as 000.000.000-00, not all equal, with both check digits right
    ''' (modulo 11, weights 10 down to 2 for the first and 11 down to 2 for the second).
    ''' </summary>
    Public Shared Function ValidarCpf(ByVal cpf As String) As Boolean
        If Not Regex.IsMatch(cpf, "^([0-9]{3}\.[0-9]{3}\.[0-9]{3}-[0-9]{2}|[0-9]{11})\z") Then Return False
        Dim digitos As String = Regex.Replace(cpf, "[^0-9]", "")
        If Regex.IsMatch(digitos, "^(.)\1*\z") Then Return False
        For n As Integer = 9 To 10
            Dim soma As Integer = 0
            For i As Integer = 0 To n - 1
                soma += Val(digitos(i)) * (n + 1 - i)
            Next
            Dim resto As Integer = soma Mod 11
            If Val(digitos(n)) <> If(resto < 2, 0, 11 - resto) Then Return False
        Next
        Return True
    End Function

    ''' <summary>Data: exactly dd/mm/yyyy, and a day that exists.</summary>
    Public Shared Function isValidDataDDMMYYYY(ByVal data As String) As Boolean
        Dim dia As Date
        Return Regex.IsMatch(data, "^[0-9]{2}/[0-9]{2}/[0-9]{4}\z") AndAlso
            Date.TryParseExact(data, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, dia)
    End Function

    ''' <summary>Email: local part, @, dot-separated domain labels ending in two or more letters.</summary>
    Public Shared Function IsValidEmail(ByVal email As String) As Boolean
        Return Regex.IsMatch(email, "^[A-Za-z0-9._%+-]+@([A-Za-z0-9-]+\.)+[A-Za-z]{2,}\z")
    End Function

    ''' <summary>
    ''' Telefone: an optional two-digit area code, in parentheses or bare, and an optional space
    ''' after it, then 4 or 5 digits, an optional hyphen, 4 digits.
    ''' </summary>
    Public Shared Function isValidTelefone(ByVal telefone As String) As Boolean
        Return Regex.IsMatch(telefone, "^((\([0-9]{2}\)|[0-9]{2}) ?)?[0-9]{4,5}-?[0-9]{4}\z")
    End Function

    ''' <summary>IP: IPv4, four numbers 0 to 255 joined by dots.</summary>
    Public Shared Function IsValidIP(ByVal ip As String) As Boolean
        Return Regex.IsMatch(ip, "^((25[0-5]|2[0-4][0-9]|1[0-9]{2}|[1-9]?[0-9])\.){3}(25[0-5]|2[0-4][0-9]|1[0-9]{2}|[1-9]?[0-9])\z")
    End Function

    ''' <summary>
    ''' URL: http, https or ftp, a host of dot-separated labels, an optional port, and an optional
    ''' path, query or fragment without spaces.
    ''' </summary>
    Public Shared Function isValidUrl(ByVal url As String) As Boolean
        Return Regex.IsMatch(url, "^(https?|ftp)://[A-Za-z0-9-]+(\.[A-Za-z0-9-]+)*(:[0-9]+)?([/?#]\S*)?\z")
    End Function

    ''' <summary>Só Numeros: one or more digits 0 to 9 and nothing else.</summary>
    Public Shared Function isValidSoNumeros(ByVal dados As String) As Boolean
        Return Regex.IsMatch(dados, "^[0-9]+\z")
    End Function
End Class
