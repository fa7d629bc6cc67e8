Public Class Probe
    <Fact>
    Public Sub Where()
        Dim log As New Text.StringBuilder
        Dim t As New Threading.Thread(Sub()
                                          Try
                                          Dim tm As New Timer With {.Interval = 100}
                                          AddHandler tm.Tick, Sub()
                                                                  For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                                      log.AppendLine(f.GetType().FullName & " | " & f.Text & " | " & f.Modal)
                                                                      If f.GetType().Name <> "MessageBoxForm" Then
                                                                      For Each c As Control In f.Controls
                                                                          log.AppendLine("   " & c.GetType().Name & " : " & c.Name & " : " & c.Text)
                                                                      Next
                                                                      End If
                                                                      If f.Modal Then
                                                                          For Each c As Control In f.Controls
                                                                              If TypeOf c Is TextBox Then c.Text = "7"
                                                                          Next
                                                                          f.DialogResult = DialogResult.OK
                                                                      End If
                                                                  Next
                                                              End Sub
                                          tm.Start()
                                          Dim r = MsgBox("Hola mundo", MsgBoxStyle.OkCancel, "Titulo")
                                          log.AppendLine("RESULT " & r.ToString)
                                          Dim s = InputBox("Cantidad?", "T", "")
                                          log.AppendLine("INPUT [" & s & "]")
                                          Catch ex As Exception
                                          log.AppendLine(ex.ToString)
                                          End Try
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start() : t.Join(20000)
        IO.File.WriteAllText("/tmp/probe.txt", log.ToString)
    End Sub
End Class
