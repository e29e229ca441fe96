''' <summary>
''' Builds Form4 and shows it, then uses reflection to check that each declared non-public instance
''' property holds a value and that each control among them sits on the form. It checks that the tab
''' selector is bound to the tab control, that the pages come in order, and which page holds each
''' payment and activation input. A second test sets TabSender before Show and expects the matching
''' page to be selected, or the first page when TabSender is Nothing.
''' </summary>
Public Class Form4Tests

    <Fact>
    Public Sub ShownFormHoldsEveryControlOnItsPage()
        Using form As New Form4()
            form.Show()
            ' VB compiles each WithEvents field into a property, so properties are what reach
            ' them; DeclaredOnly leaves out the members Form inherits.
            Dim members = GetType(Form4).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            Assert.Equal(167, members.Length)    'Every Friend WithEvents field of the two files
            For Each member In members
                Dim value = member.GetValue(form)
                Assert.True(value IsNot Nothing, member.Name & " is not created")
                ' FindForm follows the Parent chain, so a control left off any page fails here.
                If TypeOf value Is Control Then Assert.True(form Is CType(value, Control).FindForm(), member.Name & " is not on the form")
            Next
            Assert.Same(form.MaterialTabControl1, form.MaterialTabSelector1.BaseTabControl)
            ' Cast is needed because TabPageCollection is not a generic collection.
            Assert.Equal({"TabPage1", "TabPage2", "TabPage3", "TabPage4"}, form.MaterialTabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Name))
            For Each input As Control In {form.Price1Button, form.Price2Button, form.Price4Button, form.Price6Button, form.Price8Button, form.Price10Button,
                                          form.CardNumber, form.CardExpirationMonth, form.CardExpirationYear, form.CardCVC, form.Email}
                Assert.Same(form.TabPage3, input.Parent)
            Next
            For Each input As Control In {form.ReceiptNumber, form.ActivationEmail, form.ActivationCode}
                Assert.Same(form.TabPage2, input.Parent)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("TabPage3", "TabPage3")>
    <InlineData(Nothing, "TabPage1")>
    Public Sub FormOpensOnTheTabNamedByTabSender(tabSender As String, expected As String)
        Using form As New Form4()
            form.TabSender = tabSender
            form.Show()
            Assert.Equal(expected, form.MaterialTabControl1.SelectedTab.Name)
        End Using
    End Sub

End Class
