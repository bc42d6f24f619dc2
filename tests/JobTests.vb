''' <summary>
''' xUnit tests check that the program starts from Form1 with its default caption and client size,
''' and that a Gift begins with null text fields and a zero price, then keeps the values assigned to
''' it.
''' </summary>
Public Class JobTests
    <Fact>
    Public Sub StartShowsForm1()
        ' This passes only if the assembly's entry-point method is declared on Form1 itself.
        Assert.Equal(GetType(WindowsApp.Form1), GetType(WindowsApp.Form1).Assembly.EntryPoint.DeclaringType)
        Using form As New WindowsApp.Form1()
            form.Show()
            Assert.Equal("Form1", form.Text)
            Assert.Equal(New System.Drawing.Size(800, 450), form.ClientSize)
        End Using
    End Sub

    <Fact>
    Public Sub GiftKeepsItsDetails()
        Dim gift As New GiftPlanner.Gift()
        Assert.Null(gift.Name)
        Assert.Null(gift.Recipient)
        Assert.Null(gift.Occasion)
        Assert.Equal(0D, gift.Price)
        gift.Name = "Scarf" : gift.Price = 12.5D : gift.Recipient = "Ann" : gift.Occasion = "Birthday"
        ' xUnit compares the two arrays element by element, in order.
        Assert.Equal({"Scarf", "Ann", "Birthday"}, {gift.Name, gift.Recipient, gift.Occasion})
        Assert.Equal(12.5D, gift.Price)
    End Sub
End Class
