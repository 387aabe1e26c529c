' The proxy's address and credentials rules (src/WsCheques.UrlAndCredentials.vb with
' IsLocalFileSystemWebService in src/Reference.vb).
Public Class AddressTests

    <Fact>
    Public Sub NewProxyTakesTheSettingAndTurnsDefaultCredentialsOnForLocalhost()
        Dim proxy As New WsCheques()
        Assert.Equal("http://localhost:8095/WsCheques.asmx", proxy.Url)
        Assert.True(proxy.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub MovingFromLocalhostTurnsAutomaticCredentialsOffOnlyForANonLocalAddress()
        Dim proxy As New WsCheques()
        ' Upper-case host and port 9000 must still leave default credentials on, while the same
        ' host at an explicit port 80 must turn them off, so these two assignments fix where the
        ' proxy's local/remote line falls.
        proxy.Url = "http://LOCALHOST:9000/WsCheques.asmx"
        Assert.True(proxy.UseDefaultCredentials)
        proxy.Url = "http://localhost:80/WsCheques.asmx"
        Assert.False(proxy.UseDefaultCredentials)

        Dim remote As New WsCheques()
        remote.Url = "http://cheques.example.com/WsCheques.asmx"
        Assert.False(remote.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub CallersOwnCredentialsSurviveAUrlChange()
        Dim proxy As New WsCheques()
        ' Once the caller sets the flag, the later Url change must not reset it, even though the
        ' new address is remote.
        proxy.UseDefaultCredentials = True
        proxy.Url = "http://cheques.example.com/WsCheques.asmx"
        Assert.True(proxy.UseDefaultCredentials)
    End Sub

End Class
