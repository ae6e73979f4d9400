''' <summary>
''' Loads an XML file into the shared DataSet and returns its menu title and include value from the
''' first Lista row.
''' </summary>
Module M_Listado
    Public Dset As New DataSet

    Public Function D_Listado(ByVal Archivo, ByRef Incluir, ByRef TituloMenu) As Boolean
        Try
            Dset.Clear()
            Dset.ReadXml(Archivo, XmlReadMode.Auto)
            TituloMenu = Dset.Tables("Lista").Rows(0)("tituloMenu")
            Incluir = Dset.Tables("Lista").Rows(0)("incluir")

            Return True
        Catch ex As Exception
            ' Any failure returns False, including an unreadable file or a missing table, row or
            ' column.
            Return False
        End Try
    End Function
End Module
