Imports System.Reflection
Imports System.Threading
Imports proBADO2

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests the way the program runs: on one thread that owns every form, with the data
''' files in a fresh folder, and with the message boxes and dialogs answered from the test.
''' </summary>
Module Bedienung

    ''' <summary>
    ''' The program's default form instances (My.Forms).
    ''' </summary>
    Public ReadOnly Property Formulare As proBADO2.My.MyProject.MyForms
        Get
            Return proBADO2.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly aufträge As New Concurrent.BlockingCollection(Of Action)
    Private faden As Thread
    Private bedienenAktiv As Boolean

    ''' <summary>
    ''' Runs körper on the UI thread after resetting the program's state; kernZeilen and
    ''' betrZeilen are the lines of the two data files.
    ''' </summary>
    Public Sub Ausführen(ByVal kernZeilen() As String, ByVal betrZeilen() As String, ByVal körper As Action)
        If faden Is Nothing Then
            faden = New Thread(Sub()
                                   For Each auftrag As Action In aufträge.GetConsumingEnumerable()
                                       auftrag()
                                   Next
                               End Sub)
            faden.IsBackground = True
            faden.Start()
        End If
        Dim fehler As Exception = Nothing
        Using fertig As New ManualResetEventSlim
            aufträge.Add(Sub()
                             ' A box no step of Bedienen answers is closed and fails the test.
                             Dim unerwartet As New List(Of String)
                             Dim wache As New System.Windows.Forms.Timer With {.Interval = 2000}
                             AddHandler wache.Tick, Sub()
                                                        If bedienenAktiv Then Exit Sub
                                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                            If f.Modal AndAlso f.Visible Then
                                                                unerwartet.Add(f.Text & ": " & Meldungstext(f))
                                                                f.DialogResult = DialogResult.Cancel
                                                            End If
                                                        Next
                                                    End Sub
                             Try
                                 wache.Start()
                                 Zurücksetzen(kernZeilen, betrZeilen)
                                 körper()
                                 Assert.Empty(unerwartet)
                             Catch ex As Exception
                                 fehler = ex
                             Finally
                                 wache.Dispose()
                             End Try
                             fertig.Set()
                         End Sub)
            fertig.Wait()
        End Using
        If fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fehler).Throw()
    End Sub

    Private Sub Zurücksetzen(ByVal kernZeilen() As String, ByVal betrZeilen() As String)
        For Each p As PropertyInfo In Formulare.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Formulare, Nothing)
        Next
        Dim verz As String = IO.Path.Combine(IO.Path.GetTempPath(), "proBADO2_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(verz)
        moMain.workVerz = verz & "\"
        moMain.kernDat = moMain.workVerz & "kernDat.txt"
        moMain.betrDat = moMain.workVerz & "betreuungenDat.txt"
        moMain.kernDatBak = moMain.workVerz & "kernDat_bak.txt"
        moMain.betrDatBak = moMain.workVerz & "betreuungenDat_bak.txt"
        IO.File.WriteAllLines(moMain.kernDat, kernZeilen, moMain.enc)
        IO.File.WriteAllLines(moMain.betrDat, betrZeilen, moMain.enc)
        moMain.feedBack = ""
        moMain.isClosingGewollt = False
        moMain.isAusFrmBetr = False
        moMain.aktKernID = ""
        moMain.aktBetrID = ""
        Array.Clear(moMain.kErn, 0, moMain.kErn.Length)
        Array.Clear(moMain.bEtr, 0, moMain.bEtr.Length)
    End Sub

    ''' <summary>
    ''' Runs aktion; each message box or modal dialog it opens takes the next schritt: a
    ''' DialogResult answers a message box (OK once none is left), an Action(Of Form) works a
    ''' dialog of the program. Gives back the texts of the message boxes.
    ''' </summary>
    Public Function Bedienen(ByVal aktion As Action, ByVal ParamArray schritte() As Object) As List(Of String)
        Dim texte As New List(Of String)
        Dim offen As New Queue(Of Object)(schritte)
        Dim erledigt As New HashSet(Of Form)
        Dim uhr As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler uhr.Tick, Sub()
                                 erledigt.RemoveWhere(Function(f) Not f.Visible)
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If Not f.Modal OrElse Not f.Visible OrElse erledigt.Contains(f) Then Continue For
                                     erledigt.Add(f)
                                     Dim schritt As Object = If(offen.Count > 0, offen.Dequeue(), DialogResult.OK)
                                     If f.GetType().Name = "MessageBoxForm" Then
                                         texte.Add(Meldungstext(f))
                                         f.DialogResult = CType(schritt, DialogResult)
                                     Else
                                         f.BeginInvoke(DirectCast(schritt, Action(Of Form)), f)
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        bedienenAktiv = True
        Try
            aktion()
        Finally
            bedienenAktiv = False
            uhr.Dispose()
        End Try
        Assert.Empty(offen)
        Return texte
    End Function

    Private Function Meldungstext(ByVal f As Form) As String
        Dim feld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If feld Is Nothing Then Return f.Name
        Return CStr(feld.GetValue(f))
    End Function

    ''' <summary>
    ''' A step of Bedienen that works a modal dialog of type T.
    ''' </summary>
    Public Function ImDialog(Of T As Form)(ByVal schritt As Action(Of T)) As Action(Of Form)
        Return Sub(f As Form) schritt(DirectCast(f, T))
    End Function

    ''' <summary>
    ''' Opens the care period selected in frmStart (the first one of the first client) in frmBetr.
    ''' </summary>
    Public Function ÖffneBetreuung() As frmBetr
        Formulare.frmStart.Show()
        Formulare.frmStart.cmdBetrBearbeiten.PerformClick()
        Return Formulare.frmBetr
    End Function

    ''' <summary>
    ''' Field n of the first line of betreuungenDat.txt.
    ''' </summary>
    Public Function Feld(ByVal n As Integer) As String
        Return moMain.getDSPara(Zeilen(moMain.betrDat)(0), n)
    End Function

    ''' <summary>
    ''' Raises an event of a control as a user's action would, e.g. Ereignis(cmdOK, "OnClick").
    ''' </summary>
    Public Sub Ereignis(ByVal c As Object, ByVal methode As String, Optional ByVal args As EventArgs = Nothing)
        Dim m As MethodInfo = c.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {If(args, EventArgs.Empty).GetType()}, Nothing)
        m.Invoke(c, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Public Sub Klick(ByVal c As Control)
        Ereignis(c, "OnClick")
    End Sub

    Public Sub Verlassen(ByVal c As Control)
        Ereignis(c, "OnLeave")
    End Sub

    Public Function Zeilen(ByVal datei As String) As String()
        Return IO.File.ReadAllLines(datei, moMain.enc)
    End Function

    ''' <summary>
    ''' A data line with the given fields at their 1-based positions and "" elsewhere.
    ''' </summary>
    Public Function Zeile(ByVal anzahl As Integer, ByVal ParamArray felder() As Object) As String
        Dim werte(anzahl - 1) As String
        For i As Integer = 0 To anzahl - 1
            werte(i) = ""
        Next
        For i As Integer = 0 To felder.Length - 1 Step 2
            werte(CInt(felder(i)) - 1) = CStr(felder(i + 1))
        Next
        Return String.Join(moMain.Trennzeichen, werte)
    End Function

End Module
