''' <summary>
''' Lets the user pick two text files and pairs their records. For each line of the first file, the
''' whole second file is read again, and every line whose getDSPara field 1 equals that line's field
''' 1 is passed to importiereDS together with the first file's line. Both readers use moMain.enc.
''' Closing is refused unless moMain.isClosingGewollt is True. The exit and OK buttons set that
''' flag, show frmStart and then close the form.
''' </summary>
Public Class frmImport

    Private Sub frmVerlauDo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        initFrm()

    End Sub

    ' #################################### '

    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.FormClosing

        ' The flag is reset on each allowed close, so any later close not started by a button is
        ' cancelled again.
        If moMain.isClosingGewollt = True Then
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If

    End Sub

    ' ###################### '

    Private Sub initFrm()

        Me.Text = moMain.progName

    End Sub


    ' #################### '
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        ' Setting the flag before Close is what lets Form_Closing accept the close.
        frmStart.Show()

        ' so beenden, dass keine Speicherung durchgeführt wird 
        moMain.isClosingGewollt = True
        Me.Close()

    End Sub

    ' ########################### '
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Übernehmen und beenden

        frmStart.Show()

        ' so beenden, dass keine Speicherung durchgeführt wird 
        moMain.isClosingGewollt = True
        Me.Close()

    End Sub

    Private Sub cmdSuche1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuche1.Click

        With OpenFileDialog1
            .Title = moMain.progName & " - Bitte alte kernDat.txt auswählen"
            .Filter = "Textdateien (*.txt)|*.txt"
            If .ShowDialog() = DialogResult.OK Then
                Me.tbQKern.Text = .FileName
            End If
        End With

    End Sub

    Private Sub cmdSuche2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuche2.Click

        With OpenFileDialog1
            .Title = moMain.progName & " - Bitte alte betreuungenDat.txt auswählen"
            .Filter = "Textdateien (*.txt)|*.txt"
            If .ShowDialog() = DialogResult.OK Then
                Me.tbQBetr.Text = .FileName
            End If
        End With

    End Sub

    Private Sub cmdImportStarten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportStarten.Click

        ' Only empty boxes are checked here; whether the paths exist is not tested.
        If Me.tbQKern.Text = "" Or Me.tbQBetr.Text = "" Then
            MsgBox("Bitte zunächst die Quell-Dateien auswählen", MsgBoxStyle.Exclamation, moMain.progName)
            Exit Sub
        End If

        erstelleImport(Me.tbQKern.Text, Me.tbQBetr.Text)

    End Sub

    Private Sub erstelleImport(ByVal qKernDat As String, ByVal qBetrDat As String)
        ' This reader is opened before the Try block, so the Finally covers it only after that
        ' point.
        Dim srKern As New System.IO.StreamReader(qKernDat, moMain.enc)
        Dim dsKern As String
        Dim dsBetr As String
        Dim srBetr As System.IO.StreamReader = Nothing
        Dim grund As String
        Dim anzBetr As Integer
        Dim anzKern As Integer

        ' ges. Datei einlesen
        Try
        srBetr = New System.IO.StreamReader(qBetrDat, moMain.enc)
        ' In this nested scan, 3 lines in the first file and 4 in the second mean 12 reads of the
        ' second file. anzKern counts lines of the first file. anzBetr counts matched pairs, so
        ' one line can add several.
        While srKern.Peek <> -1
            dsKern = srKern.ReadLine
            anzKern = anzKern + 1

            grund = moMain.getDSPara(dsKern, 1)

            ' aus der QuellDatei suchen
            While srBetr.Peek <> -1
                dsBetr = srBetr.ReadLine
                If moMain.getDSPara(dsBetr, 1) = grund Then
                    anzBetr = anzBetr + 1
                    Call importiereDS(dsKern, dsBetr)
                End If
            End While  ' lesen betrDat
            ' Reopening rewinds the second file. Without it, Peek would return -1 for every later
            ' outer line, and nothing would match.
            srBetr.Close()
            srBetr = New System.IO.StreamReader(qBetrDat, moMain.enc)

        End While ' lesen kernDat

        Finally
            ' srBetr is still Nothing if opening it failed.
            If srBetr IsNot Nothing Then srBetr.Close()
            srKern.Close()
        End Try

        ' This summary appears only when no exception left the loops.
        MsgBox("Import abgeschlossen" & vbCr _
               & "anzKernDS: " & anzKern & "; anzBetrDS: " & anzBetr, MsgBoxStyle.Information, moMain.progName)

    End Sub

    ''' <summary>
    ''' Both target files are opened for appending, which creates them if missing. The two source
    ''' lines are shown, and the writers are closed without writing anything.
    ''' </summary>
    Private Sub importiereDS(ByVal qKern As String, ByVal qBetr As String)
        Dim swKern As New System.IO.StreamWriter(moMain.kernDat, True, moMain.enc)
        Dim swBetr As New System.IO.StreamWriter(moMain.betrDat, True, moMain.enc)
        Dim zielBetr As String = ""
        Dim zielKern As String = ""
        Dim i As Integer = 0


        MsgBox("importiereDS" & vbCr & qKern & vbCr & qBetr)

        swBetr.Close()
        swKern.Close()
    End Sub

End Class
