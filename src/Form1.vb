' Turns the form's input into a letter by driving Word through COM interop. Each letter link
' starts its own Word instance, adds a document based on a fixed template path and makes it
' active. It then fills the document through SetBookMarks, which reads the form's text boxes and
' takes the bureau block that GetCreditAddress builds from whichever radio button is checked. Word
' is shown only after the fill succeeds; on any failure the instance is quit without saving and
' the exception is rethrown. The other link handlers open a web page or a help file in outside
' programs, and the empty handlers do nothing.
Imports Microsoft.Office.Interop.Word
''' <summary>
''' Collects the consumer's details and bureau choice, then makes a new Word document from the
''' clicked letter's template and fills it at bookmarks. The designer sets most letter links to
''' Enabled = False, so their handlers run only after something enables them.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' InitializeComponent creates the designer's controls, including the radio buttons and text
    ''' boxes the letter handlers read, so it must run before anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marking the link visited makes it draw in its visited color from now on.
        LinkLabel1.LinkVisited = True
        ' Process.Start with a URL hands it to the shell, which opens the default browser; the
        ' call returns without waiting for the page.
        System.Diagnostics.Process.Start("http://www.letterkit.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' The first argument is the program to run and the second is its command line, here the
        ' help file path. Process.Start throws if the program cannot be started.
        System.Diagnostics.Process.Start("AcroRd32.exe", "C:\Program Files\FendaNix\Creditrepairhelp.pdf")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked


        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        ' New Application starts a fresh, hidden Word process for this click alone, so two clicks
        ' give two separate Word instances.
        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        ' Inside the With block, .Add resolves to this instance's Documents collection.
        With _WordApp.Documents
            Try
                ' Add makes a new document from the template at the fixed path, so the template
                ' itself stays as it is. Every letter handler below repeats this pattern and differs
                ' only in the .dot file name.
                _WordDoc = .Add("C:\Program Files\FendaNix\Complaint.dot")
                ' Activate makes the new document the one that Word's Selection belongs to, which
                ' SetBookMarks relies on.
                _WordDoc.Activate()
                ' GetCreditAddress runs before SetBookMarks starts, so the bureau block comes from
                ' the radio buttons as they are at this moment.
                SetBookMarks(_WordApp, GetCreditAddress())
                ' Showing Word only after the fill keeps a half-filled letter out of sight. Word
                ' then stays open, and the user saves or closes it.
                _WordApp.Visible = True
            Catch
                ' A failed open or fill quits the hidden Word before the error goes on.
                _WordApp.Quit(False)
                ' Throw with no operand rethrows the same exception and keeps its original stack
                ' trace.
                Throw
            End Try
        End With

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler follows the same create, fill, show or quit flow, with the inquiries template.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                ' If the template path does not exist, Documents.Add raises a COM exception. The
                ' Catch below handles it while Word is still hidden.
                _WordDoc = .Add("C:\Program Files\FendaNix\Inquiries.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    Private Sub txtFullName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.TextChanged

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    ''' <summary>
    ''' This handler fills the same seven bookmarks as every other letter. Only the template
    ''' differs.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                ' A template without one of the seven bookmarks makes the GoTo in SetBookMarks
                ' fail, which also ends in the Catch.
                _WordDoc = .Add("C:\Program Files\FendaNix\Obsolete.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub


    ''' <summary>
    ''' The follow-up letter uses the same flow, so a change to the shared steps has to be made in
    ''' each handler.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Followup.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The final follow-up letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Finalfollowup.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The demand letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Demand.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The consumer letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Consumer.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The explanation letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Explain.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The settlement letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Settle.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub


    ''' <summary>
    ''' The addition letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Addition.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The Free template letter uses the same steps, with its own template.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked

        'Change this path for your hard drive *********
        Dim _WordDoc As Microsoft.Office.Interop.Word.Document


        Dim _WordApp As New Microsoft.Office.Interop.Word.Application


        With _WordApp.Documents

            Try
                _WordDoc = .Add("C:\Program Files\FendaNix\Free.dot")
                _WordDoc.Activate()
                SetBookMarks(_WordApp, GetCreditAddress())
                _WordApp.Visible = True
            Catch
                _WordApp.Quit(False)
                Throw
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Returns the chosen bureau's mailing block. The radio buttons are tested in order and the
    ''' first checked one wins. If none is checked, _sAdd is never assigned and the function returns
    ''' Nothing.
    ''' </summary>
    Private Function GetCreditAddress() As String
        Dim _sAdd As String

        'Change form elements as you need

        If rbEquifax.Checked Then
            ' The four parts are joined with vbCrLf, so each part lands on its own line when typed
            ' into the letter.
            _sAdd = _
            "Equifax Information Service" & vbCrLf & _
            "Consumer Disclosure" & vbCrLf & _
            "P.O. Box 740241" & vbCrLf & _
            "Atlanta, GA 30374-0241"
        ElseIf rbTransUnion.Checked Then
            ' This branch builds a block of the same four-line shape for the second radio button.
            _sAdd = _
            "Trans Union" & vbCrLf & _
            "Consumer Disclosure" & vbCrLf & _
            "P.O. Box 403" & vbCrLf & _
            "Springfield, PA 19064"
        ElseIf rbExperian.Checked Then
            ' This branch builds a block of the same four-line shape for the third radio button.
            _sAdd = _
            "Experian Corp" & vbCrLf & _
            "Consumer Disclosure" & vbCrLf & _
            "P.O. Box 2104" & vbCrLf & _
            "Allen, TX 75013-2104"
        End If

        ' Assigning to the function name sets the return value, which is returned at End Function.
        GetCreditAddress = _sAdd
    End Function

    'fyi: I'm passing objects with the ref keyword to enforce 
    'call by reference
    Private Sub SetBookMarks(ByRef _WordApp As _
    Microsoft.Office.Interop.Word.Application, ByVal _sAddress As String)
        ' Every step acts on the application's Selection, so the new document must be the active
        ' document. Each GoTo moves the selection to a named bookmark and the TypeText after it
        ' writes there, so each pair must stay together and in order. The template has to define
        ' all seven bookmark names used here.
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="myname")
        ' The text box contents go in exactly as typed, with no trimming or checks, so an empty
        ' box leaves the bookmark's spot empty.
        _WordApp.Selection.TypeText(txtFullName.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="mystreet")
        ' The street goes at its own bookmark, separate from city, state and ZIP, so the template
        ' sets the layout between them.
        _WordApp.Selection.TypeText(txtAddress.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="mycity")
        ' City, state and ZIP each have a bookmark of their own, so any comma or spacing between
        ' them must come from the template.
        _WordApp.Selection.TypeText(txtCity.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="mystate")
        _WordApp.Selection.TypeText(txtState.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="myzip")
        ' The postal code text is typed unchanged, so its format is whatever the user entered.
        _WordApp.Selection.TypeText(txtPostal.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="myssn")
        ' The SSN box is written verbatim, just like the other fields.
        _WordApp.Selection.TypeText(txtSSN.Text)
        _WordApp.Selection.GoTo(What:=Microsoft.Office.Interop.Word.WdGoToItem.wdGoToBookmark, Name:="bureau1")
        ' The bureau block goes in last. Its embedded line breaks become separate lines at the
        ' bureau1 position.
        _WordApp.Selection.TypeText(_sAddress)
    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        ' Like the first link, this one is marked visited and its URL is handed to the default
        ' browser.
        LinkLabel14.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.regnow.com/softsell/nph-softsell.cgi?item=9847-1")
    End Sub

    Private Sub TextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
