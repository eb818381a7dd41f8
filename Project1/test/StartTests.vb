''' <summary>
''' Checks that loading the form sets the client, server, station, invoice, operator and table
''' values on the control.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub LoadPutsTheFormsIdentityOnTheControl()
        Assert.Equal("Clietnt001", Client.CLClient1.ClientName)
        Assert.Equal("CCVSRVR", Client.CLClient1.ServerName)
        Assert.Equal(1, Client.CLClient1.StationId)
        Assert.Equal(10001, Client.CLClient1.InvoiceId)
        Assert.Equal(1234, Client.CLClient1.OperatorId)
        Assert.Equal(101, Client.CLClient1.TableNum)
    End Sub

End Class
