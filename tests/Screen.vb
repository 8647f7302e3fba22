''' <summary>Opens the condition screen the way the program does (its default instance) and waits until it is shown.</summary>
Public Module Screen

    Public ReadOnly Property Folder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    Public Function Open() As Global.H0509YS.H0509YS
        Dim f = Global.H0509YS.My.MyProject.Forms.H0509YS
        f.Show()
        Ui.Pump(1000)
        Return f
    End Function

    ''' <summary>Runs body on the forms thread with the screen open, and closes it afterwards.</summary>
    Public Sub Use(ByVal body As Action(Of Global.H0509YS.H0509YS))
        Ui.Run(Sub()
                   Dim f = Open()
                   Try
                       body(f)
                   Finally
                       If Not f.IsDisposed Then f.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Sets a box's text as typed and leaves it, so that it is validated.</summary>
    Public Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
        Ui.Press(box, Keys.Enter)
    End Sub

End Module
