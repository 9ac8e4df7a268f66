''' <summary>
''' Drives Form1 as the program builds it. Each letter link's LinkClicked is raised through
''' LinkLabel's protected OnLinkClicked, from behind the links that this edition disables, and
''' the Word stand-in prints the letter that it shows. Run with DRIVE_C and PATH as the README says.
''' </summary>
Public Class Form1Tests

    Private Const Equifax As String = "Equifax Information Service" & vbCrLf & "Consumer Disclosure" & vbCrLf & "P.O. Box 740241" & vbCrLf & "Atlanta, GA 30374-0241"
    Private Const TransUnion As String = "Trans Union" & vbCrLf & "Consumer Disclosure" & vbCrLf & "P.O. Box 403" & vbCrLf & "Springfield, PA 19064"
    Private Const Experian As String = "Experian Corp" & vbCrLf & "Consumer Disclosure" & vbCrLf & "P.O. Box 2104" & vbCrLf & "Allen, TX 75013-2104"
    Private Const Explain As String = "Explaination of Delinquent Payments"

    ' Fills the six fields, checks the bureau (if any), raises the link's LinkClicked and
    ' returns what was printed.
    Private Shared Function Click(link As String, bureau As String) As String
        Dim console_ As TextWriter = Console.Out
        Dim printed As New StringWriter()
        Using form As New Form1()
            form.Controls("txtFullName").Text = "Jane Doe"
            form.Controls("txtAddress").Text = "1 Main St"
            form.Controls("txtCity").Text = "Atlanta"
            form.Controls("txtState").Text = "GA"
            form.Controls("txtPostal").Text = "30301"
            form.Controls("txtSSN").Text = "123-45-6789"
            If bureau IsNot Nothing Then CType(form.Controls(bureau), RadioButton).Checked = True
            Console.SetOut(printed)
            Try
                GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
                    .Invoke(form.Controls(link), {New LinkLabelLinkClickedEventArgs(Nothing)})
            Finally
                Console.SetOut(console_)
            End Try
        End Using
        Return printed.ToString()
    End Function

    ' The letter that a template makes of the fields that Click types.
    Private Shared Function Letter(bureauBlock As String, title As String) As String
        Return "Jane Doe" & vbLf & "1 Main St" & vbLf & "Atlanta, GA 30301" & vbLf & "123-45-6789" & vbLf & vbLf &
            bureauBlock & vbLf & vbLf & title & vbLf
    End Function

    <Fact>
    Public Sub Start_ShowsTheWindowWithItsTitle()
        Using form As New Form1()
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal("Credit Report Repair Software", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LetterLink_PrintsTheFieldsAndBureauAtTheirBookmarks()
        Assert.Equal(Letter(Equifax, Explain), Click("LinkLabel10", "rbEquifax"))
    End Sub

    <Theory>
    <InlineData("LinkLabel2", "Complaint to Delete Inaccurate Information")>
    <InlineData("LinkLabel4", "Request to Remove Inquires from Account")>
    <InlineData("LinkLabel5", "Request to Update Obsolete Information")>
    <InlineData("LinkLabel6", "Follow-Up Information")>
    <InlineData("LinkLabel7", "Final Follow-Up Letter")>
    <InlineData("LinkLabel8", "Demand for Corrected Credit Report")>
    <InlineData("LinkLabel9", "Consumer Statement of  Outstanding Balance")>
    <InlineData("LinkLabel11", "Settlement to Pay Outstanding Debt to Creditor")>
    <InlineData("LinkLabel12", "Adding Information to Credit Reports")>
    <InlineData("LinkLabel13", "Request for Free Credit Report after Denial")>
    Public Sub EachLetterLink_FillsItsOwnTemplate(link As String, title As String)
        Assert.Equal(Letter(Equifax, title), Click(link, "rbEquifax"))
    End Sub

    <Theory>
    <InlineData("rbTransUnion", TransUnion)>
    <InlineData("rbExperian", Experian)>
    <InlineData(Nothing, "")>
    Public Sub Bureau_ChoosesTheBlockAtBureau1(bureau As String, bureauBlock As String)
        Assert.Equal(Letter(bureauBlock, Explain), Click("LinkLabel10", bureau))
    End Sub

    <Fact>
    Public Sub InstructionsLink_StartsTheReader()
        Assert.Null(Record.Exception(Sub() Click("LinkLabel3", Nothing)))
    End Sub
End Class
