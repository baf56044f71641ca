' Stand-in for ADODB (ActiveX Data Objects), a Windows COM library: the Connection that DBAccess and
' DBValidat open for ADOX. It opens the database through the OleDb stand-in; a refused open raises
' a COMException with the provider's HRESULT, as ADO does, so Err.Number is -2147217843 for a wrong
' password.
Namespace Global.ADODB

    Public Class Connection
        Friend ReadOnly Jet As New System.Data.OleDb.OleDbConnection

        Public Property ConnectionString As String
            Get
                Return Jet.ConnectionString
            End Get
            Set(ByVal value As String)
                Jet.ConnectionString = value
            End Set
        End Property

        Public Sub Open()
            Try
                Jet.Open()
            Catch ex As System.Data.OleDb.OleDbException
                Throw New System.Runtime.InteropServices.COMException(ex.Message, ex.ErrorCode)
            End Try
        End Sub

        Public Sub Close()
            Jet.Close()
        End Sub
    End Class

End Namespace
