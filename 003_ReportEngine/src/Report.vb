' Builds PDF reports with MigraDocCore, saves each one in a Reports folder under the application
' directory, and mails it as an attachment through Send_Mail using the SMTP settings in the
' database config. docToPDF_PrintReport takes its software-change list from elabora_report, which
' reads the shared db field, so db has to be set before that call. It then prints one block per
' software entry, with a nested table of the computers chosen by print_option. The other docToPDF
' methods each render one flat table from a Populated collection and show a filter string in the
' header. Every report uses the same page setup, the same page-number footer and a header made of
' date, logo, title and filter. A mail error that escapes Send_Mail is logged, and the report
' method still returns normally.
Imports System.Net
Imports System.Net.Mail
Imports CommonLibrary

Imports MigraDocCore.DocumentObjectModel
Imports MigraDocCore.DocumentObjectModel.Tables
Imports MigraDocCore.Rendering


''' <summary>
''' Each docToPDF method builds, saves and mails one PDF on its own. The only state kept between
''' calls is the db field.
''' </summary>
Public Class Report
    ''' <summary>
    ''' Assigned from Database.GetInstance by Send_Mail, docToPDF_PrintReport and docToPDF_Computer.
    ''' elabora_report only reads it, so it uses whatever was stored last.
    ''' </summary>
    Dim db As Database

    ''' <summary>
    ''' A shared constructor runs once, before the class is first used. The image source is
    ''' therefore in place before any report loads its header logo through ImageSource.FromFile.
    ''' </summary>
    Shared Sub New()
        ' MigraDocCore loads the logo through this image source.
        ImageSource.ImageSourceImpl = New PdfSharpCore.Utils.ImageSharpImageSource(Of SixLabors.ImageSharp.PixelFormats.Rgba32)
    End Sub
    ''' <summary>
    ''' Sends one message to destination with the file at attaccement attached, using the sender,
    ''' server, port and credentials from the database config. Only SmtpException is caught inside.
    ''' Other failures reach the caller, and every caller in this class logs them: an invalid
    ''' address throws while the MailAddress is built, and a missing file throws while the
    ''' Attachment is built.
    ''' </summary>
    Public Sub Send_Mail(ByVal destination As String, ByVal attaccement As String, ByVal Type As String)
        ' Config is read through the shared singleton, which is also stored in db for later calls.
        db = Database.GetInstance()
        Dim config As PCData.Config
        config = db.GetConfig()
        Dim mMailObj As New MailMessage()
        mMailObj.From = New MailAddress(config.MailFrom)
        mMailObj.To.Add(destination)
        ' Subject and body both begin with Type followed by fixed report text. For example, Type
        ' "OS" gives a subject starting with "OS - ".
        mMailObj.Subject = Type + " - Report Schedule IT Asset Tool"
        mMailObj.Body = Type + " - Report Schedule IT Asset Tool. See attacement."
        ' For a test, only the body is replaced; the subject still carries Type.
        If Type = "Test" Then
            mMailObj.Body = "This is a Test Email to IT Asset Tool."
        End If

        ' The Attachment opens the file at this path. A missing file throws here, before the Try,
        ' and the exception goes straight to the caller.
        Dim myAttachment As New Attachment(attaccement)
        mMailObj.Attachments.Add(myAttachment)
        Dim mSmtpObj As New SmtpClient(config.SmtpServer)

        mSmtpObj.Port = config.SmtpPort
        ' Credentials and the SSL setting are applied only when a user name is configured. With an
        ' empty user the client sends without credentials, and EnableSsl keeps its default of
        ' False.
        If config.SmtpUser.ToString.Length > 0 Then
            mSmtpObj.Credentials = New Net.NetworkCredential(config.SmtpUser, config.SmtpPassword)
            mSmtpObj.EnableSsl = config.SSLTSL
        End If

        ' Only SmtpException is caught. A send that fails at the SMTP level therefore returns
        ' normally after a console line, and the caller's log line is not written.
        Try
            mSmtpObj.Send(mMailObj)
            Console.WriteLine(Now() + "Email Sent")
        Catch ex As SmtpException
            Console.WriteLine(ex.Message)
        Finally
            ' Disposing the message also disposes its attachments, which releases the report file.
            ' The client is disposed after it.
            mMailObj.Dispose()
            mSmtpObj.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the db field without fetching it, so db must already be set, as docToPDF_PrintReport
    ''' does before calling. Software ids are probed one by one from 1 up to the highest Id in the
    ''' software table.
    ''' </summary>
    Public Function elabora_report() As List(Of PCData.ReportSoftware)


        ' Highest software Id to probe. It starts as the row count and is raised until no Id lies
        ' above it. Example: Ids 1, 2 and 5 give a count of 3. "Id > 3" and "Id > 4" still match,
        ' "Id > 5" does not, so total ends at 5 after three more count queries.
        Dim total As Integer

        ' soft_result collects the entries kept for the report. results is overwritten by each
        ' GetChanges call and only its first item is used.
        Dim soft_result As New List(Of PCData.ReportSoftware)
        Dim results As New List(Of PCData.ReportSoftware)

        Dim where_filter As String
    
        ' Keeps only monitored software and drops any name containing "(KB" anywhere, because the
        ' LIKE pattern has a wildcard on both sides. The text is joined after an Id test with "
        ' AND ".
        where_filter = " MONITOR = 1  AND SoftwareName NOT LIKE '%(KB%' "

        Try
            ' If the count fails, the error is passed on to the caller. total is then raised to
            ' the highest Id, so ids above the row count are probed too.
            total = db.GetCount("software", Nothing)
            ' One count query per step: if the highest Id lies n above the row count, the loop
            ' costs n + 1 queries.
            Do While db.GetCount("software", " Id > " + total.ToString) > 0
                total += 1
            Loop
        Catch ex As Exception
            ' Throw with no argument rethrows the original exception with its stack, after the
            ' console note.
            Console.WriteLine("Error Prepare")
            Throw
        End Try


        ' Prepare_Report fills the status tables before the backup copies them, and every
        ' GetChanges call uses that copy. The connection is closed only after the loop.
        Dim prepare As Boolean
        ' A False result stops the function before the backup connection is opened. The plain
        ' Exception thrown here is caught by docToPDF_PrintReport.
        prepare = db.Prepare_Report()
        If prepare = False Then Throw New Exception("Error Prepare")
        Dim con = db.GetDBMemoryBackupConnection()

        ' All computers are loaded once, with no filter, and the same array is passed to every
        ' GetChanges call. The loop therefore runs no computer queries of its own.
        Dim pcs As PCData.Computer() = db.GetComputer(Nothing)

        ' Every Id from 1 to total is probed with its own GetSoftware query. An Id with no row, or
        ' one that fails the filter, returns an empty array and is skipped. Example: with total =
        ' 5 and no rows for Ids 3 and 4, those two probes find nothing.
        For i As Integer = 1 To total
            Dim single_soft() As PCData.Software = db.GetSoftware(" Id = " + i.ToString + " AND " + where_filter, Nothing)
            If single_soft.Length > 0 Then
                ' The filter already requires MONITOR = 1; this tests the Monitor flag on the row
                ' that came back.
                If (single_soft(0).Monitor) Then
                    results = db.GetChanges(con, True, 99999, "", pcs, i)
                       
                    ' Only the first element of results is examined; any further entries for the
                    ' same software are ignored.
                    If (results.Count > 0) Then
                        ' Taken together, the two tests keep an entry when it has removals, or
                        ' when it has both current and new installs. Examples: Currently 4, New 0,
                        ' Removed 0 is dropped. Currently 0, New 2, Removed 0 is dropped.
                        ' Currently 0, New 0, Removed 1 is kept. Currently 3, New 1, Removed 0 is
                        ' kept.
                        If results.Item(0).CurrentlyInstall.count > 0 Or results.Item(0).Removed.count > 0 Then

                            If results.Item(0).NewInstall.count > 0 Or results.Item(0).Removed.count > 0 Then
                                    soft_result.Add(results.Item(0))
                                End If
                            End If

                    End If

                End If

            End If

        Next

        'delete backup tmp db
        db.CloseConnection(con)
        ' The list can be empty. docToPDF_PrintReport then renders a PDF with no blocks and sends
        ' no mail.
        Return soft_result

    End Function

    ''' <summary>
    ''' Builds the change report for one print_option. 0 uses GetInstallListPC, 1 uses
    ''' GetRemovedListPC and 2 uses GetCurrentlyInstallListPC on each entry from elabora_report.
    ''' print_option is a string compared with numbers, so text such as "1" is converted for each
    ''' test. Once elabora_report succeeds the PDF is saved, but mail goes out only if at least one
    ''' computer row was written.
    ''' </summary>
    Public Sub docToPDF_PrintReport(ByVal destination As String, ByVal print_option As String)


        Dim soft_result As List(Of PCData.ReportSoftware)

        Dim document As New Document()

        db = Database.GetInstance()


        ' Any failure in elabora_report, including a failed Prepare_Report, ends the method here
        ' with only a console line. No PDF is written and no mail is sent.
        Try
            soft_result = elabora_report()
        Catch ex As Exception
            Console.WriteLine("Elabora_report report error TMP")
            Exit Sub
        End Try


        Dim filters As String
        ' Becomes True as soon as any computer row is added. It decides at the end whether the
        ' mail is sent.
        Dim flag_data_insert As Boolean = False

        Dim section As Section = document.AddSection()

        ' Plain numbers given to MigraDoc margins are read as points, so the left margin is 20
        ' points and the top margin is 135 points.
        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135


        ' The New Table object is replaced at once. Only the table returned by section.AddTable
        ' belongs to the section and receives the columns.
        Dim tablePrintPDF = New Table
        tablePrintPDF = section.AddTable
        tablePrintPDF.BottomPadding = 0
        tablePrintPDF.LeftPadding = 0
        tablePrintPDF.RightPadding = 0
        tablePrintPDF.TopPadding = 0


        ' Six columns: name, vendor, version and three centred count columns. Their widths total
        ' 18.5 cm (7.5 + 3.5 + 3.0 + 3 × 1.5), and font size and borders are set per column.
        Dim columnPrint As tables.Column = tablePrintPDF.AddColumn("7.5cm")
        columnPrint.Format.Alignment = ParagraphAlignment.Left
        columnPrint.Format.Borders.Width = 0.5
        columnPrint.Format.Font.Size = 8

        columnPrint = tablePrintPDF.AddColumn("3.5cm")
        columnPrint.Format.Font.Size = 8
        columnPrint.Format.Alignment = ParagraphAlignment.Left
        columnPrint.Format.Borders.Width = 0.5

        columnPrint = tablePrintPDF.AddColumn("3.0cm")
        columnPrint.Format.Font.Size = 8
        columnPrint.Format.Alignment = ParagraphAlignment.Left
        columnPrint.Format.Borders.Width = 0.5

        columnPrint = tablePrintPDF.AddColumn("1.5cm")
        columnPrint.Format.Font.Size = 8
        columnPrint.Format.Alignment = ParagraphAlignment.Center
        columnPrint.Format.Borders.Width = 0.5
        columnPrint = tablePrintPDF.AddColumn("1.5cm")
        columnPrint.Format.Font.Size = 8
        columnPrint.Format.Alignment = ParagraphAlignment.Center
        columnPrint.Format.Borders.Width = 0.5
        columnPrint = tablePrintPDF.AddColumn("1.5cm")
        columnPrint.Format.Font.Size = 8
        columnPrint.Format.Alignment = ParagraphAlignment.Center
        columnPrint.Format.Borders.Width = 0.5

        ' Two rows are added up front. row ends up holding the second, which the first printed
        ' block fills with headings, so the first row stays empty.
        Dim row As Row = tablePrintPDF.AddRow

        row = tablePrintPDF.AddRow
       
        ' Each printed entry becomes a block of rows: a heading row, a value row, a row holding
        ' the nested computer table across all six columns, and a borderless spacer row. A fresh
        ' bordered row is then added for the next block's headings. An entry whose chosen computer
        ' list is empty adds nothing.
        For Each rs As PCData.ReportSoftware In soft_result

            Dim a_software As String = ""
            Try
                ' Substring throws when the text is shorter than the limit, and the Catch then
                ' keeps the whole text. The net effect caps the name at 48 characters: a
                ' 60-character name keeps its first 48, a 30-character name stays whole. Vendor
                ' and version below use the same pattern with limits of 22 and 15.
                a_software = rs.NomeSoftware.ToString.Substring(0, 48)
            Catch ex As Exception
                a_software = rs.NomeSoftware.ToString
            End Try

            Dim a_vendor As String = ""
            Try
                a_vendor = rs.Vendor.ToString.Substring(0, 22)
            Catch ex As Exception
                a_vendor = rs.Vendor.ToString
            End Try

            Dim a_version_soft As String = ""
            Try
                a_version_soft = rs.VersioneSoftware.ToString.Substring(0, 15)
            Catch ex As Exception
                a_version_soft = rs.VersioneSoftware.ToString
            End Try

            ' Starts as an empty list. A numeric print_option other than 0, 1 or 2 leaves it
            ' empty, so no block is printed, flag_data_insert stays False and no mail is sent.
            Dim install_list_computer As New List(Of PCData.Computer)
            If (print_option = 0) Then
                install_list_computer = rs.GetInstallListPC
            End If

            If (print_option = 1) Then
                install_list_computer = rs.GetRemovedListPC
            End If

            If (print_option = 2) Then
                install_list_computer = rs.GetCurrentlyInstallListPC
            End If


            ' Headings are written only for blocks that will be printed. They go into the row left
            ' over from the previous block, or into the initial row for the first block.
            If install_list_computer.Count > 0 Then

                ' Size 8 is set on the heading row. Value rows and the nested table get size 8
                ' from their column formats.
                row.Format.Font.Size = 8

                row.Cells(0).AddParagraph().AddFormattedText("Software Name", TextFormat.Bold)
                row.Cells(1).AddParagraph().AddFormattedText("Vendor", TextFormat.Bold)
                row.Cells(2).AddParagraph().AddFormattedText("Software Version", TextFormat.Bold)
                row.Cells(3).AddParagraph().AddFormattedText("Currently", TextFormat.Bold)
                row.Cells(4).AddParagraph().AddFormattedText("New", TextFormat.Bold)
                row.Cells(5).AddParagraph().AddFormattedText("Removed", TextFormat.Bold)

                row = tablePrintPDF.AddRow

                row.Cells(0).AddParagraph().AddFormattedText(a_software, TextFormat.NotBold)
                row.Cells(1).AddParagraph().AddFormattedText(a_vendor, TextFormat.NotBold)
                row.Cells(2).AddParagraph().AddFormattedText(a_version_soft, TextFormat.NotBold)
                row.Cells(3).AddParagraph().AddFormattedText(rs.CurrentlyInstall.count.ToString, TextFormat.NotBold)
                row.Cells(4).AddParagraph().AddFormattedText(rs.NewInstall.count.ToString, TextFormat.NotBold)
                row.Cells(5).AddParagraph().AddFormattedText(rs.Removed.count.ToString, TextFormat.NotBold)

                ' The computers get a separate table, later placed inside a merged cell of the
                ' outer table, so its widths are independent of the outer columns. Its five
                ' columns total 18.3 cm, just under the 18.5 cm merged width.
                Dim table_computer = New Table
                table_computer.BottomPadding = 0
                table_computer.LeftPadding = 0
                table_computer.RightPadding = 0
                table_computer.TopPadding = 0


                Dim colopc = table_computer.AddColumn("4.0cm")
                ' LeftIndent of 20 points indents the computer names within the first column.
                colopc.Format.LeftIndent = 20
                colopc.Format.Alignment = ParagraphAlignment.Left
                colopc.Format.Borders.Width = 0.5
                colopc.Format.Font.Size = 8

                colopc = table_computer.AddColumn("4.5cm")
                colopc.Format.Font.Size = 8
                colopc.Format.Alignment = ParagraphAlignment.Left
                colopc.Format.Borders.Width = 0.5

                colopc = table_computer.AddColumn("3.5cm")
                colopc.Format.Font.Size = 8
                colopc.Format.Alignment = ParagraphAlignment.Left
                colopc.Format.Borders.Width = 0.5
                colopc = table_computer.AddColumn("4.5cm")
                colopc.Format.Font.Size = 8
                colopc.Format.Alignment = ParagraphAlignment.Center
                colopc.Format.Borders.Width = 0.5
                colopc = table_computer.AddColumn("1.8cm")
                colopc.Format.Font.Size = 8
                colopc.Format.Alignment = ParagraphAlignment.Center
                colopc.Format.Borders.Width = 0.5

                Dim row_pc As tables.Row = table_computer.AddRow
                row_pc.Format.Font.Size = 8
                row_pc.Cells(0).AddParagraph().AddFormattedText("Computer Name", TextFormat.Bold)
                row_pc.Cells(1).AddParagraph().AddFormattedText("User", TextFormat.Bold)
                row_pc.Cells(2).AddParagraph().AddFormattedText("Manufacturer", TextFormat.Bold)
                row_pc.Cells(3).AddParagraph().AddFormattedText("Model", TextFormat.Bold)
                row_pc.Cells(4).AddParagraph().AddFormattedText("Approved", TextFormat.Bold)


                ' One row per computer in the chosen list. Each row costs two database calls: the
                ' last user and the approval count.
                For Each copc As PCData.Computer In install_list_computer
                    flag_data_insert = True

                    row_pc = table_computer.AddRow

                    Dim a_computer_name As String = ""

                    Try
                        ' Same truncation pattern: 20 characters for the computer name, 30 for the
                        ' user, 20 for the manufacturer and 25 for the model.
                        a_computer_name = copc.ComputerName.ToString.Substring(0, 20)
                    Catch ex As Exception
                        a_computer_name = copc.ComputerName.ToString
                    End Try

                    Dim a_user = db.Get_Last_User_Used_a_Computer(copc.Id)
                    Dim a_user_str As String = a_user
                    ' The Catch is empty because a_user_str already holds the full text, so a user
                    ' name shorter than 30 is kept as is.
                    Try
                        a_user_str = a_user_str.ToString.Substring(0, 30)
                    Catch ex As Exception

                    End Try

                    Dim a_manufacturer As String = ""
                    Try
                        a_manufacturer = copc.Manufacturer.ToString.Substring(0, 20)
                    Catch ex As Exception
                        a_manufacturer = copc.Manufacturer.ToString
                    End Try
                    Dim a_model As String = ""
                    Try
                        a_model = copc.Model.ToString.Substring(0, 25)
                    Catch ex As Exception
                        a_model = copc.Model.ToString
                    End Try

                    Dim id_comp As Integer
                    id_comp = copc.Id

                    Dim where As String
                    ' The Ids are joined into the condition text. For example, computer 12 and
                    ' software 7 give "id_Computer = 12 AND Id_Software = 7".
                    where = "id_Computer = " & id_comp & " AND Id_Software = " & rs.Id_Software

                    db = Database.GetInstance()
                    Dim appr As Object

                    ' appr first holds the count and then the label. Any count of one or more
                    ' prints YES and zero prints NO, so duplicate approval rows still show YES.
                    appr = db.GetCount("SOFTWARE_APPROVED", where)

                    If (appr = 0) Then
                        appr = "NO"

                    Else
                        appr = "YES"
                    End If

                    Dim approved As String

                    approved = appr

                    row_pc.Cells(0).AddParagraph().AddFormattedText(a_computer_name, TextFormat.NotBold)
                    row_pc.Cells(1).AddParagraph().AddFormattedText(a_user_str, TextFormat.NotBold)
                    row_pc.Cells(2).AddParagraph().AddFormattedText(a_manufacturer, TextFormat.NotBold)
                    row_pc.Cells(3).AddParagraph().AddFormattedText(a_model, TextFormat.NotBold)
                    row_pc.Cells(4).AddParagraph().AddFormattedText(approved, TextFormat.NotBold)
                Next

                ' MergeRight = 5 makes cell 0 span itself and the five cells to its right, which
                ' is all six columns. The nested table therefore gets the full 18.5 cm width.
                row = tablePrintPDF.AddRow
                row.Cells(0).MergeRight = 5
                row.Cells(0).Elements.Add(table_computer)

                ' The spacer row has an empty paragraph and no borders, and it separates the
                ' blocks. The next row restores 0.5 borders and becomes the heading row of the
                ' following block, or stays empty after the last block.
                row = tablePrintPDF.AddRow
                row.Cells(0).AddParagraph().AddFormattedText("", TextFormat.NotBold)
                row.Format.Borders.Width = 0
                row = tablePrintPDF.AddRow
                row.Format.Borders.Width = 0.5

            End If
        Next
        section.AddTable()

        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        ' Shows the current page and the page count, both filled in at render time. Page 2 of 5
        ' renders as "Pag. 2 \ 5".
        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        ' The primary footer is used on every page here, because no first-page or even-page
        ' footers are set up.
        section.Footers.Primary.Add(footer)

        'HEADER


        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Center
        ' The logo path is the application directory plus a fixed file name. The image is loaded
        ' through the image source set in the shared constructor.
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12

        ' The title follows print_option with the same three values as the computer list; any
        ' other value leaves the title paragraph empty.
        If (print_option = 0) Then
            h_title.AddFormattedText("Report Status New Installed Softwares", TextFormat.Bold)
        End If

        If (print_option = 1) Then
            h_title.AddFormattedText("Report Status Removed Softwares", TextFormat.Bold)
        End If

        If (print_option = 2) Then
            h_title.AddFormattedText("Report Status Currently Installed Softwares", TextFormat.Bold)
        End If

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        ' & converts the date with Visual Basic's date-to-text rules, which print only the date
        ' part when the time is midnight, as it is for Now.Date.
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' Combines the two filter texts. With Reportsoftware = X and ReportPCsoftware = Y the
        ' result is "X AND Y". An empty Reportsoftware gives "Y", and an empty ReportPCsoftware
        ' leaves "X". The second If is checked after the first, so it only applies when
        ' Reportsoftware was empty.
        filters = ""
        filters = Reportsoftware

        If ReportPCsoftware.Length > 0 Then

            If filters.Length > 0 Then
                filters = filters + " AND " + ReportPCsoftware
            End If

            If filters.Length = 0 Then
                filters = ReportPCsoftware
            End If

        End If


        ' Header paragraphs stack in the order they are added: the right-aligned date, then the
        ' logo, the title and the filter line.
        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        ' True asks the renderer for Unicode text. RenderDocument must finish before PdfDocument
        ' can be saved.
        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        ' Day, month and year are joined with two, two and four digits, followed by hour, minute
        ' and second. Day 7, month 3, 14:04:09 give "0703" + year + "_140409".
        Dim file_filename As String = "ReportChangeSoftwares_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"

        ' The default ReportChangeSoftwares name remains only when print_option is none of 0, 1 or
        ' 2.
        If (print_option = 0) Then
            file_filename = "ReportNewSoftwares_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        End If

        If (print_option = 1) Then
            file_filename = "ReportRemovedSoftwares_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        End If

        If (print_option = 2) Then
            file_filename = "ReportInstalledSoftwares_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        End If


        ' The Reports folder under the application directory must already exist for Save to write
        ' the file.
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)


        ' The file stays on disk whatever happens here, but mail is sent only when
        ' flag_data_insert is True. A failure that escapes Send_Mail is logged, and the method
        ' returns normally.
        Try
            If flag_data_insert Then
                If (print_option = 0) Then
                    Send_Mail(destination, MyPath, "Report New Softwares")
                End If

                If (print_option = 1) Then
                    Send_Mail(destination, MyPath, "Report Removed Softwares")
                End If

                If (print_option = 2) Then
                    Send_Mail(destination, MyPath, "Report Installed Softwares")
                End If
            End If

        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try

    End Sub

    ''' <summary>
    ''' Renders PopulatedSoftwares as a flat five-column table, 19.5 cm wide. The file is saved and
    ''' mailed whether or not any rows were found.
    ''' </summary>
    Public Sub docToPDF_Software(ByVal destination As String)

        ' More than 250 entries triggers a question first: 251 prompts and 250 does not. Answering
        ' No returns before any file is made, and MsgBox waits for the user's answer.
        If PopulatedSoftwares.Count > 250 Then
            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", vbYesNo, "Warning Report Generation")
            If result = vbNo Then
                Exit Sub
            End If
        End If

        Dim filters As String = ""
        Dim document As New Document()
        Dim section As Section = document.AddSection()

        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135


        Dim table = New Table
        table = section.AddTable


        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0


        Dim column As tables.Column = table.AddColumn("7.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("4.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5
        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        ' row points at the second of two new rows, which gets the headings; the first row stays
        ' empty.
        Dim row As Row = table.AddRow
        row = table.AddRow

        For i As Integer = 0 To 4
            Select Case i
                Case 0
                    row.Cells(i).AddParagraph().AddFormattedText("Software Name", TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph().AddFormattedText("Vendor", TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph().AddFormattedText("Version", TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph().AddFormattedText("Date", TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph().AddFormattedText("Monitor", TextFormat.Bold)
            End Select
        Next

        ' row only advances after an entry is written. So the first entry's values go into the
        ' heading row, as second paragraphs under each heading. Each later entry gets its own row,
        ' and the final AddRow leaves one empty row at the end. Setting size 7.5 on that first row
        ' also shrinks its headings.
        For Each sf As PCData.Software In PopulatedSoftwares
            For j As Integer = 0 To 4
                row.Format.Font.Size = 7.5
                Select Case j
                    Case 0
                        Dim sware_name As String = ""
                        ' Names of 50 or more characters are cut to the first 50. Here the length
                        ' is tested directly rather than by catching the Substring exception.
                        If sf.NomeSoftware.ToString.Length >= 50 Then
                            sware_name = sf.NomeSoftware.ToString.Substring(0, 50)
                        Else
                            sware_name = sf.NomeSoftware.ToString
                        End If

                        row.Cells(j).AddParagraph().AddFormattedText(sware_name)
                    Case 1
                        row.Cells(j).AddParagraph().AddFormattedText(sf.Vendor)
                    Case 2
                        row.Cells(j).AddParagraph().AddFormattedText(sf.VersioneSoftware)
                    Case 3
                        Dim PcDate As Date
                        Dim str_pcdate As String

                        ' DatePC goes through ManagementDate.EpochToDateTime and is printed with
                        ' Date.ToString, which uses the current culture's format.
                        PcDate = ManagementDate.EpochToDateTime(sf.DatePC)

                        str_pcdate = PcDate.ToString

                        row.Cells(j).AddParagraph().AddFormattedText(str_pcdate)

                    Case 4

                        row.Cells(j).AddParagraph().AddFormattedText(sf.Monitor.ToString)
                End Select
            Next
            row = table.AddRow
        Next
        section.AddTable
        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        section.Footers.Primary.Add(footer)

        'HEADER

        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Left
        ' The logo is left-aligned here, unlike the centred logo of the change report.
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12
        h_title.AddFormattedText("Report Softwares", TextFormat.Bold)

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' The Filter line shows the text held in software.
        filters = software
        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        ' Two runs that finish within the same second produce the same file name.
        Dim file_filename As String = "ReportSoftwares_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)


        ' Mail is attempted for every saved file, and errors that escape Send_Mail are logged at
        ' low level.
        Try
            Send_Mail(destination, MyPath, "Report Softwares")
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try

    End Sub

    ''' <summary>
    ''' Same structure as the software report, with six columns (19.5 cm) over PopulatedUsers. The
    ''' first column prints Id_Computer under the ComputerName heading.
    ''' </summary>
    Public Sub docToPDF_User(ByVal destination As String)

        ' Same 250-entry prompt as the software report; No returns without producing a file.
        If PopulatedUsers.Count > 250 Then
            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", vbYesNo, "Warning Report Generation")
            If result = vbNo Then
                Exit Sub
            End If
        End If


        Dim filters As String = ""
        Dim document As New Document()
        Dim section As Section = document.AddSection()

        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135

        Dim table = New Table
        table = section.AddTable


        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim column As tables.Column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("5.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5


        ' As in the software report, the first user's values share the heading row and an empty
        ' row is left at the end.
        Dim row As Row = table.AddRow
        row = table.AddRow

        For i As Integer = 0 To 5
            Select Case i
                Case 0
                    row.Cells(i).AddParagraph().AddFormattedText("ComputerName", TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph().AddFormattedText("UserName", TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph().AddFormattedText("Domain", TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph().AddFormattedText("Domain Role", TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph().AddFormattedText("IP", TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph().AddFormattedText("Date", TextFormat.Bold)
            End Select
        Next

        For Each sf As PCData.User In PopulatedUsers
            For j As Integer = 0 To 5
                row.Format.Font.Size = 7.5
                Select Case j
                    Case 0
                        row.Cells(j).AddParagraph().AddFormattedText(sf.Id_Computer)
                    Case 1
                        row.Cells(j).AddParagraph().AddFormattedText(sf.Username)
                    Case 2
                        row.Cells(j).AddParagraph().AddFormattedText(sf.Domain)
                    Case 3
                        row.Cells(j).AddParagraph().AddFormattedText(sf.DomainRole)
                    Case 4
                        row.Cells(j).AddParagraph().AddFormattedText(sf.IP)
                    Case 5
                        Dim PcDate As Date

                        ' DatePc is converted by ManagementDate.EpochToDateTime and printed with
                        ' the culture's default Date format.
                        PcDate = ManagementDate.EpochToDateTime(sf.DatePc)
                        Dim str_date_pc As String = PcDate.ToString

                        row.Cells(j).AddParagraph().AddFormattedText(str_date_pc)

                End Select
            Next
            row = table.AddRow
        Next
        section.AddTable
        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        section.Footers.Primary.Add(footer)

        'HEADER

        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Left
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12
        h_title.AddFormattedText("Report Users", TextFormat.Bold)

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' The Filter line shows the text held in user.
        filters = user
        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        Dim file_filename As String = "ReportUsers_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)

        Try
            ' The mail type is just "Users", so subject and body begin with that word.
            Send_Mail(destination, MyPath, "Users")
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try

    End Sub

    ''' <summary>
    ''' Four-column table of PopulatedProcess, 12.5 cm wide: computer Id, process name, memory and
    ''' converted date. It has the same size prompt, row layout, save and mail steps as the other
    ''' flat reports.
    ''' </summary>
    Public Sub docToPDF_Process(ByVal destination As String)

        If PopulatedProcess.Count > 250 Then
            Dim result = MsgBox("The report generation without filter takes much time. Are you sure to continue? ", vbYesNo, "Warning Report Generation")
            If result = vbNo Then
                Exit Sub
            End If
        End If


        Dim filters As String = ""
        Dim document As New Document()
        Dim section As Section = document.AddSection()

        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135


        Dim table = New Table
        table = section.AddTable


        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim column As tables.Column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("4.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5
        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        Dim row As Row = table.AddRow
        row = table.AddRow

        For i As Integer = 0 To 3
            Select Case i
                Case 0
                    row.Cells(i).AddParagraph().AddFormattedText("ComputerName", TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph().AddFormattedText("Process Name", TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph().AddFormattedText("Memory (Kb)", TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph().AddFormattedText("Date", TextFormat.Bold)

            End Select
        Next

        For Each sf As PCData.Process In PopulatedProcess
            For j As Integer = 0 To 3
                row.Format.Font.Size = 7.5
                Select Case j
                    Case 0
                        row.Cells(j).AddParagraph().AddFormattedText(sf.Id_Computer)
                    Case 1
                        row.Cells(j).AddParagraph().AddFormattedText(sf.NameProcess)
                    Case 2
                        ' MemoryProcess is printed as given, under a heading that labels it Kb; no
                        ' conversion happens here.
                        row.Cells(j).AddParagraph().AddFormattedText(sf.MemoryProcess)
                    Case 3
                        Dim PcDate As Date

                        PcDate = ManagementDate.EpochToDateTime(sf.DateProcess)
                        Dim str_date_pc As String = PcDate.ToString

                        row.Cells(j).AddParagraph().AddFormattedText(str_date_pc)

                End Select
            Next
            row = table.AddRow
        Next
        section.AddTable
        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        section.Footers.Primary.Add(footer)

        'HEADER

        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Left
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12
        h_title.AddFormattedText("Report Process", TextFormat.Bold)

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' The Filter line shows the text held in process_filter.
        filters = process_filter
        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        Dim file_filename As String = "ReportProcess_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)


        Try
            Send_Mail(destination, MyPath, "Process")
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try

    End Sub

    ''' <summary>
    ''' Six-column table of PopulatedOS, 19.0 cm wide. Unlike the software, user and process
    ''' reports, it asks no size question, and it starts by logging at High level.
    ''' </summary>
    Public Sub docToPDF_OS(ByVal destination As String)

        Logger.Log(Logger.ErrorLevel.High, "GENERATING OS REPORT")
        Dim filters As String = ""
        Dim document As New Document()
        Dim section As Section = document.AddSection()

        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135


        Dim table = New Table
        table = section.AddTable


        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim column As tables.Column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("7.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("1.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.5cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        Dim row As Row = table.AddRow
        row = table.AddRow

        ' i runs to 6 but only cases 0 to 5 match, so six headings fill the six columns.
        For i As Integer = 0 To 6
            Select Case i
                Case 0
                    row.Cells(i).AddParagraph().AddFormattedText("ComputerName", TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph().AddFormattedText("OS Name", TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph().AddFormattedText("OS Bit", TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph().AddFormattedText("OS Version", TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph().AddFormattedText("Windows Dir.", TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph().AddFormattedText("Date", TextFormat.Bold)
            End Select
        Next

        For Each os As PCData.OperatingSystem In PopulatedOS
            For j As Integer = 0 To 5
                row.Format.Font.Size = 7.5
                Select Case j
                    Case 0
                        row.Cells(j).AddParagraph().AddFormattedText(os.Id_Computer)
                    Case 1
                        Dim nameos As String = ""
                        Try
                            ' OS names are capped at 47 characters by the same Substring-and-Catch
                            ' pattern.
                            nameos = os.NameOS.ToString.Substring(0, 47)
                        Catch ex As Exception
                            nameos = os.NameOS.ToString
                        End Try

                        row.Cells(j).AddParagraph().AddFormattedText(nameos)
                    Case 2
                        row.Cells(j).AddParagraph().AddFormattedText(os.BitOS)
                    Case 3
                        row.Cells(j).AddParagraph().AddFormattedText(os.VersionOS)
                    Case 4
                        row.Cells(j).AddParagraph().AddFormattedText(os.WindowsDir)
                    Case 5
                        Dim str_pc_date As String

                        ' The result of EpochToDateTime is assigned straight to a String, so the
                        ' conversion to text happens implicitly.
                        str_pc_date = ManagementDate.EpochToDateTime(os.OPSDate)

                        row.Cells(j).AddParagraph().AddFormattedText(str_pc_date)
                End Select

            Next
            row = table.AddRow
        Next
        section.AddTable
        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        section.Footers.Primary.Add(footer)

        'HEADER

        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Left
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12
        h_title.AddFormattedText("Report OS", TextFormat.Bold)

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' The loop variable os went out of scope at Next, so os here resolves to a name outside
        ' the loop.
        filters = os

        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        Dim file_filename As String = "ReportOS_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)

        Try
            Send_Mail(destination, MyPath, "OS")
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try
    End Sub

    ''' <summary>
    ''' Seven columns over PopulatedComputers, 19.6 cm wide, with memory divided by 1024 and a
    ''' per-computer approval check through db. It asks no size question and always mails the saved
    ''' file.
    ''' </summary>
    Public Sub docToPDF_Computer(ByVal destination As String)
        db = Database.GetInstance()
        ' New Boolean starts as False and is overwritten for each computer before it is printed.
        Dim computer_approved As New Boolean
        Dim filters As String = ""
        Dim document As New Document()
        Dim section As Section = document.AddSection()

        document.DefaultPageSetup.LeftMargin = 20
        document.DefaultPageSetup.PageFormat = PageFormat.A4
        document.DefaultPageSetup.HorizontalPageBreak = True
        document.DefaultPageSetup.StartingNumber = 1
        document.DefaultPageSetup.TopMargin = 135


        Dim table = New Table
        table = section.AddTable


        table.BottomPadding = 0
        table.LeftPadding = 0
        table.RightPadding = 0
        table.TopPadding = 0

        Dim column As tables.Column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("3.4cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("4.7cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("2.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("1.8cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("3.0cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        column = table.AddColumn("1.7cm")
        column.Format.Alignment = ParagraphAlignment.Left
        column.Format.Borders.Width = 0.5

        Dim row As Row = table.AddRow
        row = table.AddRow

        For i As Integer = 0 To 6
            Select Case i
                Case 0
                    row.Cells(i).AddParagraph().AddFormattedText("ComputerName", TextFormat.Bold)
                Case 1
                    row.Cells(i).AddParagraph().AddFormattedText("Manufacturer", TextFormat.Bold)
                Case 2
                    row.Cells(i).AddParagraph().AddFormattedText("Model", TextFormat.Bold)
                Case 3
                    row.Cells(i).AddParagraph().AddFormattedText("SystemType", TextFormat.Bold)
                Case 4
                    row.Cells(i).AddParagraph().AddFormattedText("Memory", TextFormat.Bold)
                Case 5
                    row.Cells(i).AddParagraph().AddFormattedText("Date", TextFormat.Bold)
                Case 6
                    row.Cells(i).AddParagraph().AddFormattedText("Approved", TextFormat.Bold)
            End Select
        Next

        For Each computer As PCData.Computer In PopulatedComputers
            For j As Integer = 0 To 6
                row.Format.Font.Size = 7.5
                Select Case j
                    Case 0
                        row.Cells(j).AddParagraph().AddFormattedText(computer.ComputerName)
                    Case 1
                        row.Cells(j).AddParagraph().AddFormattedText(computer.Manufacturer)
                    Case 2
                        row.Cells(j).AddParagraph().AddFormattedText(computer.Model)
                    Case 3
                        row.Cells(j).AddParagraph().AddFormattedText(computer.SystemType)
                    Case 4
                        Dim phmem As Integer
                        ' \ is integer division, so the remainder is dropped: 16777216 gives 16384
                        ' and 1500 gives 1.
                        phmem = computer.PhisycalMemory \ 1024
                        row.Cells(j).AddParagraph().AddFormattedText(phmem.ToString)
                    Case 5
                        Dim str_pc_date As String

                        str_pc_date = ManagementDate.EpochToDateTime(computer.PcDate)
                        row.Cells(j).AddParagraph().AddFormattedText(str_pc_date)
                    Case 6
                        ' One GetIfCompletlyApproved call per computer. The Boolean prints as True
                        ' or False.
                        computer_approved = db.GetIfCompletlyApproved(computer)
                        row.Cells(j).AddParagraph().AddFormattedText(computer_approved.ToString)
                End Select

            Next
            row = table.AddRow
        Next
        section.AddTable
        'FOOTER

        Dim footer As New Paragraph
        footer.Format.Font.Size = 7
        footer.Format.Alignment = ParagraphAlignment.Right 'il testo allineato a destra

        footer.AddText("Pag. ")
        footer.AddPageField() ' Aggiunge il numero di pagina

        footer.AddText(" \ ")
        footer.AddNumPagesField()

        section.Footers.Primary.Add(footer)

        'HEADER

        Dim header_logo As New Paragraph
        header_logo.Format.Alignment = ParagraphAlignment.Left
        header_logo.AddImage(ImageSource.FromFile(AppDomain.CurrentDomain.BaseDirectory & "zalvavia_logo.png")) 'Inserisco il logo

        Dim h_title As New Paragraph
        h_title.Format.Alignment = ParagraphAlignment.Center
        h_title.Format.Font.Size = 12
        h_title.AddFormattedText("Report Computers", TextFormat.Bold)

        Dim header As New Paragraph
        header.Format.Alignment = ParagraphAlignment.Right
        header.Format.Font.Size = 7
        header.AddFormattedText("Date: " & Now.Date)

        Dim header_filter As New Paragraph
        header_filter.Format.Alignment = ParagraphAlignment.Left

        ' The Filter line shows the text held in computer.
        filters = computer
        section.Headers.Primary.Add(header)

        section.Headers.Primary.Add(header_logo)
        section.Headers.Primary.Add(h_title)

        header_filter.AddFormattedText("Filter: " & filters)
        section.Headers.Primary.Add(header_filter)

        Dim renderer As PdfDocumentRenderer = New PdfDocumentRenderer(True)
        renderer.Document = document
        renderer.RenderDocument()

        Dim file_filename As String = "ReportComputers_" + Now.ToString("ddMMyyyy_HHmmss") + ".pdf"
        Dim MyPath As String = AppDomain.CurrentDomain.BaseDirectory + "Reports\" + file_filename
        renderer.PdfDocument.Save(MyPath)

        Try
            ' The mail type is "Computers"; any failure that escapes Send_Mail is logged, and the
            ' saved file stays in the Reports folder.
            Send_Mail(destination, MyPath, "Computers")
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.Low, "Error Sending Mail")
        End Try
    End Sub

End Class
