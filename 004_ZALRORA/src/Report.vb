Imports System.Net
Imports MigraDocCore.DocumentObjectModel.Tables
Imports MigraDocCore.Rendering
Imports MigraDocCore.DocumentObjectModel
Imports CommonLibrary
Imports MigraDocCore.DocumentObjectModel.Styles

Public Class Report
    ''' <summary>
    ''' Database handle kept on the instance. Send_Mail_Test, docToPDF_PrintReport and
    ''' docToPDF_Computer assign it from Database.GetInstance before use; the other report methods
    ''' never read it.
    ''' </summary>
    Dim db As Database

    ''' <summary>
    ''' As a shared constructor this runs once, before the first Report is created or used. The
    ''' image source is therefore in place before any report method calls ImageSource.FromFile for
    ''' the header logo.
    ''' </summary>
    Shared Sub New()
        ' MigraDocCore loads the logo through this image source.
        ImageSource.ImageSourceImpl = New PdfSharpCore.Utils.ImageSharpImageSource(Of SixLabors.ImageSharp.PixelFormats.Rgba32)
    End Sub

    ''' <summary>
    ''' Builds and sends one message over SMTP. The sender comes from the database config, while
    ''' host, port, user name, password and the SSL flag are read from FormServer controls at call
    ''' time, so that form must hold valid values. Type goes into the subject and body, and the
    ''' value "Test" also swaps the body and turns on message boxes reporting the outcome.
    ''' attaccement is a file path or Nothing.
    ''' </summary>
    Public Sub Send_Mail_Test(ByVal destination As String, ByVal attaccement As String, ByVal Type As String)
        db = Database.GetInstance
        ' Only MailFrom is used from this config; every other transport setting below comes from
        ' the form.
        Dim mail_config = db.GetConfig()

        Dim msgMail As New Mail.MailMessage()
        msgMail.From = New Mail.MailAddress(mail_config.MailFrom)
        ' MailAddressCollection.Add parses the string, so a malformed destination throws here,
        ' before the Try block, and this method does not catch it.
        msgMail.To.Add(destination)

        msgMail.Subject = Type + " - " + "Report Schedule IT Asset Tool"
        msgMail.Body = Type + " - " + "Report Schedule IT Asset Tool. See attacement."

        ' For a test the body set above is replaced, while the subject still reads "Test - ..."
        ' from the Type prefix.
        If Type = "Test" Then
            msgMail.Body = "This is a Test Email to IT Asset Tool."
        End If

        ' Nothing means no attachment. Any other value is opened as a file path, so a missing file
        ' throws before sending.
        If attaccement IsNot Nothing Then
            Dim attachment As System.Net.Mail.Attachment
            attachment = New System.Net.Mail.Attachment(attaccement)
            msgMail.Attachments.Add(attachment)
        End If

        ' The SMTP host name is taken from TextBox5 of FormServer.
        Dim sc As Mail.SmtpClient = New Mail.SmtpClient(FormServer.TextBox5.Text)

        ' CInt throws on an empty or non-numeric port text. This happens outside the Try, so
        ' neither message box below is shown in that case.
        sc.Port = CInt(FormServer.TextBox6.Text)

        ' Credentials and SSL are applied only when a user name is entered. With an empty name the
        ' client sends without credentials, and EnableSsl keeps its default of False whatever
        ' CheckBox8 shows.
        If FormServer.TextBox7.Text.ToString.Length > 0 Then

            Dim theCredential As New Net.NetworkCredential(FormServer.TextBox7.Text, FormServer.TextBox8.Text)
            sc.Credentials = theCredential
            sc.EnableSsl = FormServer.CheckBox8.Checked
        End If

        Try
            sc.Send(msgMail)
            Console.WriteLine(Now & "Email Sent")
            ' Success is written to the console for every Type, but a message box appears only for
            ' "Test".
            If Type = "Test" Then
                MsgBox("Email Sent")
            End If

        Catch ex As Net.Mail.SmtpException

            ' Only SmtpException is handled here; any other exception from Send reaches the caller
            ' after the Finally block runs. Failure details are shown only for tests, with the
            ' inner exception's message appended when there is one.
            If Type = "Test" Then
                If ex.InnerException IsNot Nothing Then
                    MsgBox(ex.Message + " " + ex.InnerException.Message)
                Else
                    MsgBox(ex.Message)
                End If
            End If
            Console.WriteLine(ex.Message)
        Finally
            ' Disposing the message also disposes its attachments and so releases the attached
            ' file. The client is disposed too, so neither object can be reused after this point.
            msgMail.Dispose()
            sc.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the software change report. For each entry in FormServer.TMPSoftwareReportList it
    ''' adds a summary row and, below it, a nested table of the computers picked by
    ''' FormServer.print_option (0 installed, 1 removed, 2 currently installed). Entries whose
    ''' computer list is empty add nothing. The PDF is written to the Reports folder under the
    ''' startup path and then opened.
    ''' </summary>
    Public Sub docToPDF_PrintReport()
        Dim doc As Document = New Document
        ' The handle is fetched here because the per-computer loop queries the database for the
        ' last user and for approval counts.
        db = Database.GetInstance
        ' Declares
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section 'Classe para smembros, cabecalho ,rodapes e tal
        Dim date_paragraph As Paragraph 'Classe para texto, fixar texto com a data atual

        'Classe para texto, fixar texto com a data atual
        Dim paragraph_filter As Paragraph
        Dim filter As String


        'Classequevaivervaralinhas,damostrarrenderzarnostabelas
        Dim main_table As Table

        'ClasseparapadronizarasColunasdatabelas

        Dim col As Column

        Dim logo As Paragraph
        'Classe para imagem, chamando a imagem ZALVAVIA.png para o PDF
        Dim pdf_Renderer As PdfDocumentRenderer
        'Classequevairendezizaropdfcomopdf'exeperaBmp'ejpgetalD 
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row
        'Classe row, é como se fosse a classe<br>doHTML,divisoriono documento

        doc_section = doc.AddSection() 'Estruturando Cabeçalho,Rodapé,Paginas,etc

        ' MigraDoc reads a unitless string as points, so this is a left margin of 20 points.
        doc.DefaultPageSetup.LeftMargin = "20" 'Deixa margens

        doc.DefaultPageSetup.PageFormat = PageFormat.A4 '''Deixa pagina tamanho A4

        doc.DefaultPageSetup.HorizontalPageBreak = True 'Quebrar pagina

        doc.DefaultPageSetup.StartingNumber = 1 ' Numero inicial das paginas

        ' The large top margin keeps the table body below the header, which later receives the
        ' date, logo, title and filter paragraphs.
        doc.DefaultPageSetup.TopMargin = "135" ' Margem superior do pdf 
        main_table = New Table
        ' AddTable creates the table and attaches it to the section that gets rendered; this
        ' replaces the reference assigned on the previous line.
        main_table = doc_section.AddTable()

        ''sem margens nas tabelas
        main_table.BottomPadding = "0"
        ' Zero padding on all sides lets cell text and the nested computer tables sit flush with
        ' the cell borders.
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Six columns of 7.5, 3.5 and 3.0 cm plus three of 1.5 cm give 18.5 cm in total. The last
        ' three hold counts and are centred, and every column uses 8 point text with a 0.5 point
        ' border.
        col = main_table.AddColumn(New Unit(7.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col.Format.Font.Size = 8

        col = main_table.AddColumn(New Unit(3.5, UnitType.Centimeter))

        col.Format.Font.Size = 8

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Font.Size = 8

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(1.5, UnitType.Centimeter))

        col.Format.Font.Size = 8

        col.Format.Alignment = ParagraphAlignment.Center

        col.Format.Borders.Width = New Unit(0.5)


        col = main_table.AddColumn(New Unit(1.5, UnitType.Centimeter))

        col.Format.Font.Size = 8

        col.Format.Alignment = ParagraphAlignment.Center

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(1.5, UnitType.Centimeter))

        col.Format.Font.Size = 8

        col.Format.Alignment = ParagraphAlignment.Center

        col.Format.Borders.Width = New Unit(0.5)

        ' The first row stays empty as a spacer. The second, assigned on the next line, becomes
        ' the header row of the first software block.
        table_row = main_table.AddRow()

        table_row = main_table.AddRow()

        ' Each block writes its headings into the current table_row, then adds a data row, a row
        ' holding the nested computer table, and a borderless spacer row. Last comes a fresh row
        ' that serves as the next block's header, so table_row always points at the next row to
        ' fill.
        For Each repsoft As CommonLibrary.PCData.ReportSoftware In FormServer.TMPSoftwareReportList

            ' Names are cut to 48 characters. Substring throws when the text is shorter and the
            ' Catch keeps the full text, so a 30 character name stays whole and a 60 character
            ' name becomes its first 48.
            Dim nome As String = ""
            Try
                nome = repsoft.NomeSoftware.ToString.Substring(0, 48)
            Catch ex As Exception
                nome = repsoft.NomeSoftware.ToString
            End Try
            ' Same truncation pattern, with a limit of 22 characters for the vendor.
            Dim vendor As String = ""
            Try
                vendor = repsoft.Vendor.ToString.Substring(0, 22)
            Catch ex As Exception
                vendor = repsoft.Vendor.ToString
            End Try
            ' Same pattern again, keeping at most 15 characters of the version.
            Dim soft_version As String = ""
            Try
                soft_version = repsoft.VersioneSoftware.ToString.Substring(0, 15)
            Catch ex As Exception
                soft_version = repsoft.VersioneSoftware.ToString
            End Try
            ' print_option picks which computer list is shown. A value other than 0, 1 or 2 leaves
            ' the list empty, and the block below is then skipped for every software.
            Dim computer_list As New List(Of CommonLibrary.PCData.Computer)
            If FormServer.print_option = 0 Then
                computer_list = repsoft.GetInstallListPC()
            End If
            If FormServer.print_option = 1 Then
                computer_list = repsoft.GetRemovedListPC()
            End If
            If FormServer.print_option = 2 Then
                computer_list = repsoft.GetCurrentlyInstallListPC()
            End If

            ' Software with no computer in the chosen list gets no rows, and table_row stays on
            ' the same empty row for the next entry.
            If computer_list.Count > 0 Then

                ' The headings go into the row prepared at the end of the previous block, or into
                ' the second initial row for the first block.
                table_row.Format.Font.Size = 8

                table_row.Cells(0).AddParagraph.AddFormattedText("Software Name", TextFormat.Bold)
                table_row.Cells(1).AddParagraph.AddFormattedText("Vendor", TextFormat.Bold)
                table_row.Cells(2).AddParagraph.AddFormattedText("Software Version", TextFormat.Bold)
                table_row.Cells(3).AddParagraph.AddFormattedText("Currently", TextFormat.Bold)
                table_row.Cells(4).AddParagraph.AddFormattedText("New", TextFormat.Bold)
                table_row.Cells(5).AddParagraph.AddFormattedText("Removed", TextFormat.Bold)

                table_row = main_table.AddRow()

                table_row.Cells(0).AddParagraph.AddFormattedText(nome, TextFormat.NotBold)
                table_row.Cells(1).AddParagraph.AddFormattedText(vendor, TextFormat.NotBold)
                table_row.Cells(2).AddParagraph.AddFormattedText(soft_version, TextFormat.NotBold)
                ' The three count columns show the sizes of CurrentlyInstall, NewInstall and
                ' Removed whatever list print_option selected for the nested table.
                table_row.Cells(3).AddParagraph.AddFormattedText(repsoft.CurrentlyInstall.count.ToString, TextFormat.NotBold)
                table_row.Cells(4).AddParagraph.AddFormattedText(repsoft.NewInstall.count.ToString, TextFormat.NotBold)
                table_row.Cells(5).AddParagraph.AddFormattedText(repsoft.Removed.count.ToString, TextFormat.NotBold)

                ' This nested table is built on its own and is placed into a merged cell of
                ' main_table after its rows are filled.
                Dim table_pc As New Table


                table_pc.BottomPadding = "0"
                table_pc.LeftPadding = "0"
                table_pc.RightPadding = "0"
                table_pc.TopPadding = "0"

                ' Five columns of 4.0, 4.5, 3.5, 4.5 and 1.8 cm total 18.3 cm, which fits inside
                ' the 18.5 cm span of the merged main row. The first column is indented by 20
                ' points so the computer rows sit inset under the software row.
                col = table_pc.AddColumn(New Unit(4.0, UnitType.Centimeter))
                col.Format.LeftIndent = 20
                col.Format.Alignment = ParagraphAlignment.Left
                col.Format.Borders.Width = New Unit(0.5)

                col.Format.Font.Size = 8
                col = table_pc.AddColumn(New Unit(4.5, UnitType.Centimeter))

                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Left
                col.Format.Borders.Width = New Unit(0.5)

                col = table_pc.AddColumn(New Unit(3.5, UnitType.Centimeter))
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Left
                col.Format.Borders.Width = New Unit(0.5)

                col = table_pc.AddColumn(New Unit(4.5, UnitType.Centimeter))
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Center
                col.Format.Borders.Width = New Unit(0.5)

                col = table_pc.AddColumn(New Unit(1.8, UnitType.Centimeter))
                col.Format.Font.Size = 8
                col.Format.Alignment = ParagraphAlignment.Center
                col.Format.Borders.Width = New Unit(0.5)

                ' Header row of the nested table, repeated for every software block.
                table_row = table_pc.AddRow()
                table_row.Format.Font.Size = 8
                table_row.Cells(0).AddParagraph.AddFormattedText("Computer Name", TextFormat.Bold)
                table_row.Cells(1).AddParagraph.AddFormattedText("User", TextFormat.Bold)
                table_row.Cells(2).AddParagraph.AddFormattedText("Manufacturer", TextFormat.Bold)
                table_row.Cells(3).AddParagraph.AddFormattedText("Model", TextFormat.Bold)
                table_row.Cells(4).AddParagraph.AddFormattedText("Approved", TextFormat.Bold)

                For Each computer As CommonLibrary.PCData.Computer In computer_list

                    table_row = table_pc.AddRow()
                    ' Computer names are limited to 20 characters with the same Substring and
                    ' Catch fallback.
                    Dim name As String = ""
                    Try
                        name = computer.ComputerName.ToString.Substring(0, 20)
                    Catch ex As Exception
                        name = computer.ComputerName.ToString
                    End Try

                    ' One database call per computer row fetches the last user, so report time
                    ' grows with the total number of computers across all blocks. The computer is
                    ' cast to DbRecord to read its Id.
                    Dim user As String = db.Get_Last_User_Used_a_Computer(CType(computer, CommonLibrary.PCData.DbRecord).Id)
                    ' Text of 30 characters or more keeps its first 30. Shorter text makes
                    ' Substring throw, and the empty Catch leaves user as it was returned.
                    Try
                        user = user.ToString.Substring(0, 30)
                    Catch ex As Exception

                    End Try

                    ' Manufacturer is limited to 20 characters and model, below, to 25, both
                    ' falling back to the full text when shorter.
                    Dim manufac As String = ""
                    Try
                        manufac = computer.Manufacturer.ToString.Substring(0, 20)
                    Catch ex As Exception
                        manufac = computer.Manufacturer.ToString
                    End Try

                    Dim model As String = ""
                    Try
                        model = computer.Model.ToString.Substring(0, 25)
                    Catch ex As Exception
                        model = computer.Model.ToString
                    End Try

                    ' The filter is built by concatenation. For example, computer Id 12 and
                    ' software Id 7 give "id_Computer = 12 AND Id_Software = 7", and GetCount
                    ' counts the matching SOFTWARE_APPROVED rows.
                    Dim pc_id As Integer = CType(computer, CommonLibrary.PCData.DbRecord).Id
                    Dim pc_soft_filter As String = "id_Computer = " & pc_id & " AND Id_Software = " & repsoft.Id_Software
                    db = Database.GetInstance
                    Dim soft_app As Object = db.GetCount("SOFTWARE_APPROVED", pc_soft_filter)
                    ' soft_app is an Object so it can hold first the count and then the text for
                    ' the Approved column. A count of 0 becomes "NO" and any other count becomes
                    ' "YES".
                    If soft_app = 0 Then
                        soft_app = "NO"
                    Else
                        soft_app = "YES"
                    End If

                    Dim appr As String = soft_app
                    table_row.Cells(0).AddParagraph.AddFormattedText(name, TextFormat.NotBold)
                    table_row.Cells(1).AddParagraph.AddFormattedText(user, TextFormat.NotBold)
                    table_row.Cells(2).AddParagraph.AddFormattedText(manufac, TextFormat.NotBold)
                    table_row.Cells(3).AddParagraph.AddFormattedText(model, TextFormat.NotBold)
                    table_row.Cells(4).AddParagraph.AddFormattedText(appr, TextFormat.NotBold)

                Next

                ' Cell 0 of this row is merged with the five cells to its right, so the nested
                ' table spans all six columns.
                table_row = main_table.AddRow()
                table_row.Cells(0).MergeRight = 5
                table_row.Cells(0).Elements.Add(table_pc)

                ' A spacer row with an empty paragraph and zero-width borders separates this block
                ' from the next one.
                table_row = main_table.AddRow()
                table_row.Cells(0).AddParagraph.AddFormattedText("", TextFormat.NotBold)
                table_row.Format.Borders.Width = "0"
                ' This new row receives the headings of the next block. After the last block it
                ' remains as an empty bordered row at the end of the table.
                table_row = main_table.AddRow()
                table_row.Format.Borders.Width = New Unit(0.5)

            End If
        Next

        doc_section.AddTable()

        ' The footer renders as "Pag. ", the current page, " \ " and the page count, for example
        ' "Pag. 3 \ 12". The renderer fills in both fields on each page.
        Dim pag_nun As Paragraph = New Paragraph

        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right

        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()

        doc_section.Footers.Primary.Add(pag_nun)


        logo = New Paragraph

        ' The logo is centred in this report and left aligned in the other reports.
        logo.Format.Alignment = ParagraphAlignment.Center
        ' The image path is relative, so the file must be found from the process's current
        ' directory, not from the startup path used when saving.
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))

        Dim title As Paragraph = New Paragraph

        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12

        ' The title follows the same print_option values that chose the computer lists: 0 new
        ' installed, 1 removed, 2 currently installed. Any other value leaves the title empty.
        If FormServer.print_option = 0 Then
            title.AddFormattedText("Report Status New Installed Softwares", TextFormat.Bold)
        End If

        If FormServer.print_option = 1 Then
            title.AddFormattedText("Report Status Removed Softwares", TextFormat.Bold)
        End If

        If FormServer.print_option = 2 Then
            title.AddFormattedText("Report Status Currently Installed Softwares", TextFormat.Bold)
        End If

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7
        ' Now.Date is the current day at midnight, and its text form follows the current culture.
        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        ' The shown filter combines the software filter and the PC filter. If both are non-empty
        ' the text is "software AND pc"; if only one is non-empty, that one is shown; if both are
        ' empty, nothing follows "Filter: ".
        filter = ""
        filter = FormServer.Reportsoftware

        If FormServer.ReportPCsoftware.Length > 0 Then
            If filter.Length > 0 Then
                filter = filter + " AND " + FormServer.ReportPCsoftware
            End If
            If filter.Length = 0 Then
                filter = FormServer.ReportPCsoftware
            End If
        End If

        ' Each paragraph is appended to the primary header, so every page shows the date, logo,
        ' title and filter from top to bottom in that order.
        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)

        ' The True argument requests Unicode text encoding. RenderDocument lays out all pages, and
        ' it must run before PdfDocument can be saved.
        pdf_Renderer = New PdfDocumentRenderer(True) With {
            .Document = doc
        }
        pdf_Renderer.RenderDocument()

        ' The timestamp is a two-digit day, two-digit month and four-digit year, then hours,
        ' minutes and seconds in 24-hour form. Two reports of the same kind started within one
        ' second get the same file name.
        filename = "ReportChangeSoftwares_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"

        strFileName = Application.StartupPath & "\Reports\" & filename

        ' The Reports folder must already exist under the startup path, since nothing in this
        ' method creates it.
        pdf_Renderer.PdfDocument.Save(strFileName)

        ' The saved path is passed to Process.Start so the finished report opens right after it is
        ' written.
        Process.Start(strFileName)

    End Sub

    ''' <summary>
    ''' Lists every software in FormServer.PopulatedSoftwares with name, vendor, version, date and
    ''' Monitor flag in a five column table. It then renders, saves and opens the PDF like the other
    ''' report methods.
    ''' </summary>
    Public Sub docToPDF_Software()
        ' Above 250 rows the user is asked to confirm. Answering No returns before any document is
        ' built; 250 rows or fewer go ahead without asking.
        If FormServer.PopulatedSoftwares.Count > 250 Then

            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", MsgBoxStyle.YesNo, "Warning Report Generation")
            If result = MsgBoxResult.No Then
                Exit Sub
            End If

        End If
        Dim doc As Document = New Document
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section 'Classe para smembros, cabecalho ,rodapes e tal
        'Classe para texto, fixar texto com a data atual
        Dim date_paragraph As Paragraph
        'Classe para texto, fixar texto com a data atual
        Dim paragraph_filter As Paragraph
        Dim filter As String
        filter = ""

        'Classequevaivervaralinhas,damostrarrenderzarnostabelas
        Dim main_table As Table

        'ClasseparapadronizarasColunasdatabelas

        Dim col As Column

        Dim logo As Paragraph
        'Classe para imagem, chamando a imagem ZALVAVIA.png para o PDF
        Dim pdf_Renderer As PdfDocumentRenderer
        'Classequevairendezizaropdfcomopdf'exeperaBmp'ejpgetalD 
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row
        'Classe row, é como se fosse a classe<br>doHTML,divisoriono documento

        doc_section = doc.AddSection() 'Estruturando Cabeçalho,Rodapé,Paginas,etc

        doc.DefaultPageSetup.LeftMargin = "20" 'Deixa margens

        doc.DefaultPageSetup.PageFormat = PageFormat.A4 '''Deixa pagina tamanho A4

        doc.DefaultPageSetup.HorizontalPageBreak = True 'Quebrar pagina

        doc.DefaultPageSetup.StartingNumber = 1 ' Numero inicial das paginas

        doc.DefaultPageSetup.TopMargin = "135" ' Margem superior do pdf 
        main_table = New Table
        main_table = doc_section.AddTable()

        ''sem margens nas tabelas
        main_table.BottomPadding = "0"
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Column widths of 7.5, 4.5, 2.5, 3.0 and 2.0 cm add up to 19.5 cm. No font size is set
        ' per column here; the rows set 7.5 points instead.
        col = main_table.AddColumn(New Unit(7.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(4.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)


        col = main_table.AddColumn(New Unit(2.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)


        ' The first row is an empty spacer. The second is filled with headings by the loop below.
        table_row = main_table.AddRow()

        table_row = main_table.AddRow()

        ' The loop index is both the cell index and the Select key, so cell i receives the heading
        ' of case i.
        For i As Integer = 0 To 4 ' tecnica para adicionar as colunas
            Select Case i
                Case 0
                    table_row.Cells(i).AddParagraph.AddFormattedText("Software Name", TextFormat.Bold)
                    Exit Select
                Case 1
                    table_row.Cells(i).AddParagraph.AddFormattedText("Vendor", TextFormat.Bold)
                    Exit Select
                Case 2
                    table_row.Cells(i).AddParagraph.AddFormattedText("Version", TextFormat.Bold)
                    Exit Select
                Case 3
                    table_row.Cells(i).AddParagraph.AddFormattedText("Date", TextFormat.Bold)
                    Exit Select
                Case 4
                    table_row.Cells(i).AddParagraph.AddFormattedText("Monitor", TextFormat.Bold)
                    Exit Select
            End Select
        Next

        ' table_row moves on only after a record is written. The first software's values therefore
        ' go into the header row, as second paragraphs under the headings, and the table ends with
        ' one empty row after the last record.
        For Each sw As CommonLibrary.PCData.Software In FormServer.PopulatedSoftwares

            For i As Integer = 0 To 4 ' tecnica para preencher as colunas
                ' The size is set on the row being filled, which for the first record is the
                ' header row, so the headings also print at 7.5 points.
                table_row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        Dim name As String = ""
                        ' Names of 50 characters or more are cut to their first 50. Here the
                        ' length is checked first instead of catching the Substring exception.
                        If sw.NomeSoftware.ToString.Length >= 50 Then
                            name = sw.NomeSoftware.ToString.Substring(0, 50)
                        Else
                            name = sw.NomeSoftware.ToString
                        End If

                        table_row.Cells(i).AddParagraph.AddFormattedText(name)
                        Exit Select
                    Case 1
                        ' Vendor and version are written in full, without truncation.
                        table_row.Cells(i).AddParagraph.AddFormattedText(sw.Vendor)
                        Exit Select
                    Case 2
                        table_row.Cells(i).AddParagraph.AddFormattedText(sw.VersioneSoftware)
                        Exit Select
                    Case 3
                        ' DatePC is converted to Integer before EpochToDateTime. The resulting
                        ' Date is turned into text in the current culture's default format.
                        Dim dt As Date = ManagementDate.EpochToDateTime(CType(sw.DatePC, Integer))
                        Dim dataa As String = dt.ToString
                        table_row.Cells(i).AddParagraph.AddFormattedText(dataa)
                        Exit Select
                    Case 4
                        ' The Boolean prints as "True" or "False".
                        Dim monitor As Boolean = sw.Monitor
                        table_row.Cells(i).AddParagraph.AddFormattedText(monitor.ToString)
                        Exit Select
                End Select
            Next
            table_row = main_table.AddRow() ' adicao da linha no documento
        Next

        doc_section.AddTable()

        Dim pag_nun As Paragraph = New Paragraph

        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right

        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()

        doc_section.Footers.Primary.Add(pag_nun)


        logo = New Paragraph

        logo.Format.Alignment = ParagraphAlignment.Left
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))

        Dim title As Paragraph = New Paragraph

        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12

        title.AddFormattedText("Report Softwares", TextFormat.Bold)

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7
        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        ' The filter line shows FormServer.software as it is, with no combining step.
        filter = FormServer.software

        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)

        pdf_Renderer = New PdfDocumentRenderer(True) With {
            .Document = doc
        }
        pdf_Renderer.RenderDocument()

        filename = "ReportSoftwares_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"

        strFileName = Application.StartupPath & "\Reports\" & filename

        pdf_Renderer.PdfDocument.Save(strFileName)

        Process.Start(strFileName)

    End Sub

    ''' <summary>
    ''' Lists FormServer.PopulatedUsers in a six column table laid out like the software report,
    ''' with the same 250 row confirmation. The filter text comes from FormServer.user.
    ''' </summary>
    Public Sub docToPDF_User()

        If FormServer.PopulatedUsers.Count > 250 Then

            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", MsgBoxStyle.YesNo, "Warning Report Generation")
            If result = MsgBoxResult.No Then
                Exit Sub
            End If

        End If
        Dim doc As Document = New Document
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section
        Dim date_paragraph As Paragraph
        'Classe para texto, fixar texto com a data atual

        Dim paragraph_filter As Paragraph
        Dim filter As String

        Dim main_table As Table

        Dim col As Column
        Dim logo As Paragraph
        Dim pdf_Renderer As PdfDocumentRenderer
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row

        doc_section = doc.AddSection()

        doc.DefaultPageSetup.LeftMargin = "20"

        doc.DefaultPageSetup.PageFormat = PageFormat.A4

        doc.DefaultPageSetup.HorizontalPageBreak = True

        doc.DefaultPageSetup.StartingNumber = 1

        doc.DefaultPageSetup.TopMargin = "135"
        main_table = New Table
        main_table = doc_section.AddTable()

        main_table.BottomPadding = "0"
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Column widths of 3.0, 5.5, 2.5, 3.0, 2.5 and 3.0 cm total 19.5 cm.
        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(5.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)


        col = main_table.AddColumn(New Unit(2.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        table_row = main_table.AddRow()

        table_row = main_table.AddRow()

        ' Cells 0 to 5 receive the six headings.
        For i As Integer = 0 To 5 ' tecnica para adicionar as colunas
            Select Case i
                Case 0
                    table_row.Cells(i).AddParagraph.AddFormattedText("ComputerName", TextFormat.Bold)
                    Exit Select
                Case 1
                    table_row.Cells(i).AddParagraph.AddFormattedText("UserName", TextFormat.Bold)
                    Exit Select
                Case 2
                    table_row.Cells(i).AddParagraph.AddFormattedText("Domain", TextFormat.Bold)
                    Exit Select
                Case 3
                    table_row.Cells(i).AddParagraph.AddFormattedText("Domain Role", TextFormat.Bold)
                    Exit Select
                Case 4
                    table_row.Cells(i).AddParagraph.AddFormattedText("IP", TextFormat.Bold)
                    Exit Select
                Case 5
                    table_row.Cells(i).AddParagraph.AddFormattedText("Date", TextFormat.Bold)
                    Exit Select
            End Select
        Next

        ' As in the software report, the first user's values go into the header row as second
        ' paragraphs, and a new row is appended after every user.
        For Each user As CommonLibrary.PCData.User In FormServer.PopulatedUsers

            For i As Integer = 0 To 5 ' tecnica para preencher as colunas
                table_row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        ' The ComputerName column is filled from the user's Id_Computer value; no
                        ' computer name is looked up.
                        table_row.Cells(i).AddParagraph.AddFormattedText(user.Id_Computer)
                        Exit Select
                    Case 1
                        table_row.Cells(i).AddParagraph.AddFormattedText(user.Username)
                        Exit Select
                    Case 2
                        table_row.Cells(i).AddParagraph.AddFormattedText(user.Domain)
                        Exit Select
                    Case 3
                        table_row.Cells(i).AddParagraph.AddFormattedText(user.DomainRole)
                        Exit Select
                    Case 4
                        table_row.Cells(i).AddParagraph.AddFormattedText(user.IP)
                        Exit Select
                    Case 5
                        ' DatePc is cast to Integer before conversion, as in the software report.
                        Dim dt As Date = ManagementDate.EpochToDateTime(CType(user.DatePc, Integer))
                        Dim dataa As String = dt.ToString
                        table_row.Cells(i).AddParagraph.AddFormattedText(dataa)
                        Exit Select
                End Select
            Next
            table_row = main_table.AddRow() ' adicao da linha no documento
        Next
        doc_section.AddTable()
        Dim pag_nun As Paragraph = New Paragraph
        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right
        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()
        doc_section.Footers.Primary.Add(pag_nun)
        logo = New Paragraph
        logo.Format.Alignment = ParagraphAlignment.Left
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))
        Dim title As Paragraph = New Paragraph
        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12

        title.AddFormattedText("Report Users", TextFormat.Bold)

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7
        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        filter = FormServer.user

        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)


        pdf_Renderer = New PdfDocumentRenderer(True) With {
            .Document = doc
        }
        pdf_Renderer.RenderDocument()

        ' The file is named "ReportUsers_" plus the same timestamp, and the Reports folder must
        ' already exist.
        filename = "ReportUsers_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"

        strFileName = Application.StartupPath & "\Reports\" & filename

        pdf_Renderer.PdfDocument.Save(strFileName)

        Process.Start(strFileName)

    End Sub

    ''' <summary>
    ''' Lists FormServer.PopulatedProcess in a four column table, with the same 250 row
    ''' confirmation. The filter text comes from FormServer.process_filter.
    ''' </summary>
    Public Sub docToPDF_Process()
        If FormServer.PopulatedProcess.Count > 250 Then

            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", MsgBoxStyle.YesNo, "Warning Report Generation")
            If result = MsgBoxResult.No Then
                Exit Sub
            End If

        End If
        Dim doc As Document = New Document
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section
        Dim date_paragraph As Paragraph
        'Classe para texto, fixar texto com a data atual

        Dim paragraph_filter As Paragraph
        Dim filter As String

        Dim main_table As Table

        Dim col As Column
        Dim logo As Paragraph
        Dim pdf_Renderer As PdfDocumentRenderer
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row

        doc_section = doc.AddSection()

        doc.DefaultPageSetup.LeftMargin = "20"

        doc.DefaultPageSetup.PageFormat = PageFormat.A4

        doc.DefaultPageSetup.HorizontalPageBreak = True

        doc.DefaultPageSetup.StartingNumber = 1

        doc.DefaultPageSetup.TopMargin = "135"
        main_table = New Table
        main_table = doc_section.AddTable()

        main_table.BottomPadding = "0"
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Columns of 3.0, 4.0, 2.5 and 3.0 cm total 12.5 cm, so this table is narrower than the
        ' others.
        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(4.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        table_row = main_table.AddRow()

        table_row = main_table.AddRow()

        For i As Integer = 0 To 3 ' tecnica para adicionar as colunas
            Select Case i
                Case 0
                    table_row.Cells(i).AddParagraph.AddFormattedText("ComputerName", TextFormat.Bold)
                    Exit Select
                Case 1
                    table_row.Cells(i).AddParagraph.AddFormattedText("Process Name", TextFormat.Bold)
                    Exit Select
                Case 2
                    table_row.Cells(i).AddParagraph.AddFormattedText("Memory (Kb)", TextFormat.Bold)
                    Exit Select
                Case 3
                    table_row.Cells(i).AddParagraph.AddFormattedText("Date", TextFormat.Bold)
                    Exit Select
            End Select
        Next

        ' As in the other flat reports, the first process's values share the header row, and a new
        ' row follows each process.
        For Each proc As CommonLibrary.PCData.Process In FormServer.PopulatedProcess

            For i As Integer = 0 To 3 ' tecnica para preencher as colunas
                table_row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        ' The computer column again shows Id_Computer.
                        table_row.Cells(i).AddParagraph.AddFormattedText(proc.Id_Computer)
                        Exit Select
                    Case 1
                        table_row.Cells(i).AddParagraph.AddFormattedText(proc.NameProcess)
                        Exit Select
                    Case 2
                        ' Memory is printed as MemoryProcess gives it, with no scaling.
                        table_row.Cells(i).AddParagraph.AddFormattedText(proc.MemoryProcess)
                        Exit Select
                    Case 3
                        ' DateProcess is cast to Integer, then converted and formatted with the
                        ' current culture.
                        Dim dt As Date = ManagementDate.EpochToDateTime(CType(proc.DateProcess, Integer))
                        Dim dataa As String = dt.ToString
                        table_row.Cells(i).AddParagraph.AddFormattedText(dataa)
                        Exit Select
                End Select
            Next
            table_row = main_table.AddRow() ' adicao da linha no documento
        Next

        doc_section.AddTable()
        Dim pag_nun As Paragraph = New Paragraph
        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right
        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()
        doc_section.Footers.Primary.Add(pag_nun)
        logo = New Paragraph
        logo.Format.Alignment = ParagraphAlignment.Left
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))
        Dim title As Paragraph = New Paragraph
        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12
        title.AddFormattedText("Report Process", TextFormat.Bold)

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7
        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        filter = FormServer.process_filter

        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)
        pdf_Renderer = New PdfDocumentRenderer(True) With {
        .Document = doc
        }
        pdf_Renderer.RenderDocument()
        filename = "ReportProcess_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"
        strFileName = Application.StartupPath & "\Reports\" & filename
        pdf_Renderer.PdfDocument.Save(strFileName)

        Process.Start(strFileName)
    End Sub

    ''' <summary>
    ''' Lists FormServer.PopulatedOS in six columns. Unlike the software, user and process reports
    ''' it asks for no confirmation on large lists and builds the document at once.
    ''' </summary>
    Public Sub docToPDF_OS()

        Dim doc As Document = New Document
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section
        Dim date_paragraph As Paragraph
        Dim paragraph_filter As Paragraph
        Dim filter As String
        filter = ""


        Dim main_table As Table


        Dim col As Column
        Dim logo As Paragraph
        Dim pdf_Renderer As PdfDocumentRenderer
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row

        doc_section = doc.AddSection()

        doc.DefaultPageSetup.LeftMargin = "20"

        doc.DefaultPageSetup.PageFormat = PageFormat.A4

        doc.DefaultPageSetup.HorizontalPageBreak = True

        doc.DefaultPageSetup.StartingNumber = 1

        doc.DefaultPageSetup.TopMargin = "135"
        main_table = New Table
        main_table = doc_section.AddTable()

        main_table.BottomPadding = "0"
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Widths of 3.0, 7.0, 1.5, 2.0, 2.5 and 3.0 cm add up to 19.0 cm.
        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(7.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(1.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.5, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)
        table_row = main_table.AddRow()
        table_row = main_table.AddRow()

        ' The loop runs to 6 but only cases 0 to 5 exist, so index 6 writes nothing and the six
        ' columns get six headings.
        For i As Integer = 0 To 6 ' tecnica para adicionar as colunas
            Select Case i
                Case 0
                    table_row.Cells(i).AddParagraph.AddFormattedText("ComputerName", TextFormat.Bold)
                    Exit Select
                Case 1
                    table_row.Cells(i).AddParagraph.AddFormattedText("OS Name", TextFormat.Bold)
                    Exit Select
                Case 2
                    table_row.Cells(i).AddParagraph.AddFormattedText("OS Bit", TextFormat.Bold)
                    Exit Select
                Case 3
                    table_row.Cells(i).AddParagraph.AddFormattedText("OS Version", TextFormat.Bold)
                    Exit Select
                Case 4
                    table_row.Cells(i).AddParagraph.AddFormattedText("Windows Dir.", TextFormat.Bold)
                    Exit Select
                Case 5
                    table_row.Cells(i).AddParagraph.AddFormattedText("Date", TextFormat.Bold)
                    Exit Select
            End Select
        Next
        For Each op_sys As CommonLibrary.PCData.OperatingSystem In FormServer.PopulatedOS

            ' The fill loop covers indices 0 to 5, one per column, with the first record again
            ' sharing the header row.
            For i As Integer = 0 To 5 ' tecnica para preencher as colunas
                table_row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        table_row.Cells(i).AddParagraph.AddFormattedText(op_sys.Id_Computer)
                        Exit Select
                    Case 1

                        ' OS names are cut to 47 characters, and the Catch keeps shorter names
                        ' whole.
                        Dim name As String = ""
                        Try
                            name = op_sys.NameOS.ToString.Substring(0, 47)
                        Catch ex As Exception
                            name = op_sys.NameOS.ToString
                        End Try
                        table_row.Cells(i).AddParagraph.AddFormattedText(name)
                        Exit Select
                    Case 2
                        table_row.Cells(i).AddParagraph.AddFormattedText(op_sys.BitOS)
                        Exit Select
                    Case 3
                        table_row.Cells(i).AddParagraph.AddFormattedText(op_sys.VersionOS)
                        Exit Select
                    Case 4
                        table_row.Cells(i).AddParagraph.AddFormattedText(op_sys.WindowsDir)
                        Exit Select
                    Case 5
                        ' OPSDate is passed without a cast, and the returned value is assigned to
                        ' a String through implicit conversion.
                        Dim dataa As String = ManagementDate.EpochToDateTime(op_sys.OPSDate)

                        table_row.Cells(i).AddParagraph.AddFormattedText(dataa)
                        Exit Select
                End Select
            Next
            table_row = main_table.AddRow() ' adicao da linha no documento
        Next
        doc_section.AddTable()
        Dim pag_nun As Paragraph = New Paragraph
        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right
        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()
        doc_section.Footers.Primary.Add(pag_nun)
        logo = New Paragraph
        logo.Format.Alignment = ParagraphAlignment.Left
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))
        Dim title As Paragraph = New Paragraph
        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12
        title.AddFormattedText("Report OS", TextFormat.Bold)

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7

        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        ' The filter line shows FormServer.os unchanged.
        filter = FormServer.os

        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)
        pdf_Renderer = New PdfDocumentRenderer(True) With {
    .Document = doc
    }
        pdf_Renderer.RenderDocument()
        filename = "ReportOS_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"
        strFileName = Application.StartupPath & "\Reports\" & filename
        pdf_Renderer.PdfDocument.Save(strFileName)

        Process.Start(strFileName)
    End Sub

    ''' <summary>
    ''' Lists FormServer.PopulatedComputers in seven columns, including an approval flag read from
    ''' the database for each computer. db is set first because the row loop calls it, and there is
    ''' no confirmation on large lists.
    ''' </summary>
    Public Sub docToPDF_Computer()
        db = Database.GetInstance
        Dim doc As Document = New Document
        Dim strFileName As String
        Dim filename As String
        Dim doc_section As Section
        Dim date_paragraph As Paragraph
        Dim paragraph_filter As Paragraph
        Dim filter As String
        filter = ""


        Dim main_table As Table


        Dim col As Column
        Dim logo As Paragraph
        Dim pdf_Renderer As PdfDocumentRenderer
        Dim table_row As MigraDocCore.DocumentObjectModel.Tables.Row

        doc_section = doc.AddSection()

        doc.DefaultPageSetup.LeftMargin = "20"

        doc.DefaultPageSetup.PageFormat = PageFormat.A4

        doc.DefaultPageSetup.HorizontalPageBreak = True

        doc.DefaultPageSetup.StartingNumber = 1

        doc.DefaultPageSetup.TopMargin = "135"
        main_table = New Table
        main_table = doc_section.AddTable()

        main_table.BottomPadding = "0"
        main_table.LeftPadding = "0"
        main_table.RightPadding = "0"
        main_table.TopPadding = "0"


        ' Seven widths of 3.0, 3.4, 4.7, 2.0, 1.8, 3.0 and 1.7 cm total 19.6 cm, the widest table
        ' in this class.
        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(3.4, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(4.7, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)

        col = main_table.AddColumn(New Unit(2.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)
        col = main_table.AddColumn(New Unit(1.8, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)
        col = main_table.AddColumn(New Unit(3.0, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)
        col = main_table.AddColumn(New Unit(1.7, UnitType.Centimeter))

        col.Format.Alignment = ParagraphAlignment.Left

        col.Format.Borders.Width = New Unit(0.5)
        table_row = main_table.AddRow()
        table_row = main_table.AddRow()

        ' Indices 0 to 6 match the seven columns one to one.
        For i As Integer = 0 To 6 ' tecnica para adicionar as colunas
            Select Case i
                Case 0
                    table_row.Cells(i).AddParagraph.AddFormattedText("ComputerName", TextFormat.Bold)
                    Exit Select
                Case 1
                    table_row.Cells(i).AddParagraph.AddFormattedText("Manufacturer", TextFormat.Bold)
                    Exit Select
                Case 2
                    table_row.Cells(i).AddParagraph.AddFormattedText("Model", TextFormat.Bold)
                    Exit Select
                Case 3
                    table_row.Cells(i).AddParagraph.AddFormattedText("SystemType", TextFormat.Bold)
                    Exit Select
                Case 4
                    table_row.Cells(i).AddParagraph.AddFormattedText("Memory", TextFormat.Bold)
                    Exit Select
                Case 5
                    table_row.Cells(i).AddParagraph.AddFormattedText("Date", TextFormat.Bold)
                    Exit Select
                Case 6
                    table_row.Cells(i).AddParagraph.AddFormattedText("Approved", TextFormat.Bold)
                    Exit Select
            End Select
        Next
        ' The first computer's values share the header row as second paragraphs, and a new row is
        ' appended after each computer.
        For Each computer As CommonLibrary.PCData.Computer In FormServer.PopulatedComputers

            For i As Integer = 0 To 6 ' tecnica para preencher as colunas
                table_row.Format.Font.Size = 7.5
                Select Case i
                    Case 0
                        table_row.Cells(i).AddParagraph.AddFormattedText(computer.ComputerName)
                        Exit Select
                    Case 1
                        table_row.Cells(i).AddParagraph.AddFormattedText(computer.Manufacturer)
                        Exit Select
                    Case 2
                        table_row.Cells(i).AddParagraph.AddFormattedText(computer.Model)
                        Exit Select
                    Case 3
                        table_row.Cells(i).AddParagraph.AddFormattedText(computer.SystemType)
                        Exit Select
                    Case 4
                        ' The memory value is converted to Long and divided by 1024 with integer
                        ' division, so 8388608 prints as 8192 and any remainder is dropped. The
                        ' quotient is then stored in an Integer.
                        Dim memory As Integer = CType(computer.PhisycalMemory, Long) \ 1024
                        table_row.Cells(i).AddParagraph.AddFormattedText(memory.ToString)
                        Exit Select
                    Case 5

                        ' As in the OS report, PcDate is passed as it is and the returned value
                        ' becomes text through implicit conversion.
                        Dim dataa As String = ManagementDate.EpochToDateTime(computer.PcDate)

                        table_row.Cells(i).AddParagraph.AddFormattedText(dataa)
                        Exit Select
                    Case 6
                        ' One database call per computer decides the True or False shown under
                        ' Approved, so long lists take longer in proportion.
                        Dim appr As Boolean = db.GetIfCompletlyApproved(computer)
                        table_row.Cells(i).AddParagraph.AddFormattedText(appr.ToString)
                        Exit Select
                End Select
            Next
            table_row = main_table.AddRow() ' adicao da linha no documento
        Next
        doc_section.AddTable()
        Dim pag_nun As Paragraph = New Paragraph
        pag_nun.Format.Font.Size = 7
        pag_nun.Format.Alignment = ParagraphAlignment.Right
        pag_nun.AddText("Pag. ")
        pag_nun.AddPageField()
        pag_nun.AddText(" \ ")
        pag_nun.AddNumPagesField()
        doc_section.Footers.Primary.Add(pag_nun)
        logo = New Paragraph
        logo.Format.Alignment = ParagraphAlignment.Left
        logo.AddImage(ImageSource.FromFile("./zalvavia_logo.png"))
        Dim title As Paragraph = New Paragraph
        title.Format.Alignment = ParagraphAlignment.Center
        title.Format.Font.Size = 12
        title.AddFormattedText("Report Computers", TextFormat.Bold)

        date_paragraph = New Paragraph
        date_paragraph.Format.Alignment = ParagraphAlignment.Right
        date_paragraph.Format.Font.Size = 7
        date_paragraph.AddFormattedText("Date: " & Now.Date)

        paragraph_filter = New Paragraph
        paragraph_filter.Format.Alignment = ParagraphAlignment.Left
        ' The filter line shows FormServer.computer unchanged.
        filter = FormServer.computer

        doc_section.Headers.Primary.Add(date_paragraph)
        doc_section.Headers.Primary.Add(logo)
        doc_section.Headers.Primary.Add(title)

        paragraph_filter.AddFormattedText("Filter: " & filter)
        doc_section.Headers.Primary.Add(paragraph_filter)

        pdf_Renderer = New PdfDocumentRenderer(True) With {
    .Document = doc
    }
        pdf_Renderer.RenderDocument()
        ' The file is named "ReportComputers_" plus the timestamp, then saved to the Reports
        ' folder and opened like the other reports.
        filename = "ReportComputers_" & Now.ToString("ddMMyyyy_HHmmss") & ".pdf"
        strFileName = Application.StartupPath & "\Reports\" & filename
        pdf_Renderer.PdfDocument.Save(strFileName)
        Process.Start(strFileName)
    End Sub
End Class
