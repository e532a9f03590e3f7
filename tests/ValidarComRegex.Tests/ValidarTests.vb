''' <summary>The checks that Form1.btnValidar_Click calls, one kind at a time, then the rules they rest on.</summary>
Public Class ValidarTests

    <Fact>
    Public Sub Cep()
        Assert.True(Validar.isValidCep("01310-100"))
        Assert.True(Validar.isValidCep("01310100"))
        Assert.False(Validar.isValidCep("1310-100"))
    End Sub

    <Fact>
    Public Sub Email()
        Assert.True(Validar.IsValidEmail("ana.souza@exemplo.com.br"))
        Assert.False(Validar.IsValidEmail("ana@exemplo"))
        Assert.False(Validar.IsValidEmail("ana souza@exemplo.com"))
    End Sub

    <Fact>
    Public Sub IP()
        Assert.True(Validar.IsValidIP("192.168.0.1"))
        Assert.False(Validar.IsValidIP("1.2.3"))
    End Sub

    <Fact>
    Public Sub Telefone()
        Assert.True(Validar.isValidTelefone("(11) 98765-4321"))
        ' Ten bare digits split as area code 11, then 3456, then 7890.
        Assert.True(Validar.isValidTelefone("1134567890"))
        ' The last group must be exactly four digits before the end, so the trailing 0 is left
        ' unmatched.
        Assert.False(Validar.isValidTelefone("(11) 98765-43210"))
    End Sub

    <Fact>
    Public Sub Url()
        Assert.True(Validar.isValidUrl("https://www.exemplo.com.br/busca?q=1"))
        Assert.True(Validar.isValidUrl("http://exemplo.com:8080"))
        Assert.False(Validar.isValidUrl("www.exemplo.com"))
        ' A space cannot start a path, so the host ends there and the match fails.
        Assert.False(Validar.isValidUrl("http://exemplo .com"))
    End Sub

    <Fact>
    Public Sub Data()
        Assert.True(Validar.isValidDataDDMMYYYY("31/12/1999"))
        Assert.False(Validar.isValidDataDDMMYYYY("1/2/2024"))
        Assert.False(Validar.isValidDataDDMMYYYY("2024-02-01"))
    End Sub

    <Fact>
    Public Sub Cpf()
        ' Weights 10 to 2 on 529982247 sum to 295, remainder 9, so the first check digit is 11 - 9
        ' = 2; weights 11 to 2 on 5299822472 sum to 347, remainder 6, so the second is 5.
        Assert.True(Validar.ValidarCpf("529.982.247-25"))
        Assert.True(Validar.ValidarCpf("39053344705"))
        Assert.False(Validar.ValidarCpf("529.982.247-2"))
    End Sub

    <Fact>
    Public Sub Cnpj()
        ' Weights 5,4,3,2,9,8,7,6,5,4,3,2 on 112223330001 sum to 102, remainder 3, so the first
        ' check digit is 8; the second pass sums to 120, remainder 10, so it is 1.
        Assert.True(Validar.isValidCNPJ("11.222.333/0001-81"))
        Assert.True(Validar.isValidCNPJ("04599742000136"))
        Assert.False(Validar.isValidCNPJ("11.222.333/0001-8"))
    End Sub

    <Fact>
    Public Sub SoNumeros()
        Assert.True(Validar.isValidSoNumeros("0123456789"))
        Assert.False(Validar.isValidSoNumeros("12a3"))
    End Sub

    ''' <summary>Each check digit is checked on its own, and all-equal digits fail even though their check digits add up.</summary>
    <Fact>
    Public Sub CheckDigitsAndEqualDigits()
        ' The first check digit is 1 where 2 is due, so the first loop pass fails; the next line
        ' breaks only the second (4, not 5).
        Assert.False(Validar.ValidarCpf("529.982.247-15"))
        Assert.False(Validar.ValidarCpf("529.982.247-24"))
        Assert.False(Validar.ValidarCpf("111.111.111-11"))
        Assert.False(Validar.isValidCNPJ("11.222.333/0001-71"))
        Assert.False(Validar.isValidCNPJ("11.222.333/0001-80"))
        Assert.False(Validar.isValidCNPJ("00.000.000/0000-00"))
    End Sub

    <Fact>
    Public Sub DayMustExist()
        Assert.True(Validar.isValidDataDDMMYYYY("29/02/2024"))
        ' The pattern matches, but TryParseExact rejects it because 2023 is not a leap year.
        Assert.False(Validar.isValidDataDDMMYYYY("29/02/2023"))
        Assert.False(Validar.isValidDataDDMMYYYY("31/04/2024"))
    End Sub

    <Fact>
    Public Sub OctetUpTo255()
        Assert.True(Validar.IsValidIP("10.0.0.255"))
        ' 256 fits no octet branch: 25[0-5] stops at 6, and 25 taken by [1-9]?[0-9] must be
        ' followed by a dot.
        Assert.False(Validar.IsValidIP("256.1.1.1"))
    End Sub

    ''' <summary>An empty field is a harmless mistake: every kind says invalid and none throws.</summary>
    <Fact>
    Public Sub EmptyTextIsInvalid()
        Assert.False(Validar.isValidCep(""))
        ' The format pattern fails first, so the digit loop never indexes an empty string.
        Assert.False(Validar.isValidCNPJ(""))
        Assert.False(Validar.ValidarCpf(""))
        Assert.False(Validar.isValidDataDDMMYYYY(""))
        Assert.False(Validar.IsValidEmail(""))
        Assert.False(Validar.isValidTelefone(""))
        Assert.False(Validar.IsValidIP(""))
        Assert.False(Validar.isValidUrl(""))
        Assert.False(Validar.isValidSoNumeros(""))
    End Sub
End Class
