' Form1 and its message boxes belong to the thread that makes them, so the tests run one by one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ' The window as the program makes it (My.Forms' Form1), new for each test, shown so that Load runs.
    Function ShowForm1() As Form1
        Global.SytaDex.My.Forms.Form1 = Nothing
        Dim f = Global.SytaDex.My.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Raises a control's event as a click, a hover or a leave of the mouse does ("OnClick", ...).
    Sub Raise(ByVal target As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Sub AssertImage(ByVal resourceName As String, ByVal box As PictureBox)
        Dim expected As Bitmap = Global.SytaDex.My.Resources.ResourceManager.GetObject(resourceName)
        Assert.Equal(expected.GetPixel(0, 0), CType(box.Image, Bitmap).GetPixel(0, 0))
    End Sub

    ' Closes every message box shown while it runs, counting them.
    Class MessageBoxCloser
        Implements IDisposable
        Private ReadOnly Ticker As New Timer With {.Interval = 100}
        Public Closed As Integer

        Sub New()
            AddHandler Ticker.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            box.Close()
                                            Closed += 1
                                        Next
                                    End Sub
            Ticker.Start()
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            Ticker.Dispose()
        End Sub
    End Class

End Module
