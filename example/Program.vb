''' <summary>
''' Reads a settlement query reply from an XML file and prints what it carries.
''' </summary>
Module Program

    ''' <summary>
    ''' Main returns 1 when no path argument is given and 0 once everything is printed, whatever
    ''' error lists the reply carries; a file that cannot be opened or deserialized throws instead
    ''' of returning a code.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: wslpgclientewslpg.Example <settlement query reply.xml>")
            Return 1
        End If
        Dim reply As LpgLiqConsReturnType
        Using reader = File.OpenText(args(0))
            ' The whole reply is deserialized and the file is closed by Using before any printing
            ' starts.
            reply = CType(New XmlSerializer(GetType(LpgLiqConsReturnType)).Deserialize(reader), LpgLiqConsReturnType)
        End Using
        ' liquidacion and autorizacion are each left Nothing when the reply omits them, as in an
        ' errors-only reply, so each section is checked before use.
        Dim settlement = reply.liquidacion
        If settlement IsNot Nothing Then
            Console.WriteLine($"ptoEmision: {settlement.ptoEmision}")
            Console.WriteLine($"nroOrden: {settlement.nroOrden}")
            If settlement.certificados IsNot Nothing Then
                For Each certificate In settlement.certificados
                    Console.WriteLine($"certificado {certificate.nroCertificadoDeposito}: pesoNeto {certificate.pesoNeto}")
                Next
            End If
        End If
        Dim authorization = reply.autorizacion
        If authorization IsNot Nothing Then
            Console.WriteLine($"coe: {authorization.coe}")
            If authorization.retenciones IsNot Nothing Then
                For Each withholding In authorization.retenciones
                    ' The null-conditional prints an empty code when a withholding has no nested
                    ' retencion element, instead of throwing.
                    Console.WriteLine($"retencion {withholding.retencion?.codigoConcepto}: importeRetencion {withholding.importeRetencion}")
                Next
            End If
        End If
        PrintList("errores", reply.errores)
        PrintList("erroresFormato", reply.erroresFormato)
        PrintList("eventos", reply.eventos)
        Return 0
    End Function

    ''' <summary>
    ''' PrintList prints nothing at all, not even the heading, when a list is absent; an empty but
    ''' present list prints just the heading.
    ''' </summary>
    Private Sub PrintList(name As String, items As LpgCodigoDescripcionType())
        If items Is Nothing Then Return
        Console.WriteLine($"{name}:")
        For Each item In items
            Console.WriteLine($"  {item.codigo}: {item.descripcion}")
        Next
    End Sub
End Module
