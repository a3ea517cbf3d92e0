Module Program

    ' Load runs the whole intro, so Show returns once the form has faded out.
    Sub Main()
        Dim demo As New PrireZaDemoForm
        demo.Show()
        demo.Close()
    End Sub

End Module
