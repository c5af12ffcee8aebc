''' <summary>
''' Shows a waiting form that, once displayed, tries to launch Inventor and then closes itself. It
''' first starts the executable by name, then retries with a working directory under Program Files,
''' and if both throw it attaches to or creates an instance through COM.
''' </summary>
Friend Class FormWaitBox
    Inherits System.Windows.Forms.Form

    Private Sub FormWaitBox_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Pumping pending messages lets the form paint before the blocking start attempts.
        Application.DoEvents()
        Application.DoEvents()

        Dim oAppl As Inventor.Application = Nothing
        Dim startFailed As Boolean = False

        Try
            Process.Start("Inventor.exe")
            startFailed = False
        Catch ex As Exception
            startFailed = True
        End Try

        If startFailed Then

            Dim ProgFiles As String
            ProgFiles = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

            Try
                Dim P As New Process()
                P.StartInfo.FileName = "Inventor.exe"
                P.StartInfo.WorkingDirectory = ProgFiles & "\Autodesk\Inventor 2016\Bin\"
                ' The 2015 folder is used whenever the 2016 Bin folder is absent, without checking
                ' that it exists.
                If Not IO.Directory.Exists(P.StartInfo.WorkingDirectory) Then
                    P.StartInfo.WorkingDirectory = ProgFiles & "\Autodesk\Inventor 2015\Bin\"
                End If
                P.Start()
                startFailed = False
            Catch ex As Exception
                startFailed = True
                MsgBox("Could not start Inventor.", MsgBoxStyle.OkOnly, "MDTools")
            End Try

        End If


        ' The COM fallback runs only when both process starts threw.
        If startFailed Then
            Try
                oAppl = GetObject(, "Inventor.Application")

            Catch x As Exception
                'Inventor is not running
                Try
                    oAppl = CreateObject("Inventor.Application")
                Catch ex As Exception
                    MsgBox("Could not start Inventor", MsgBoxStyle.OkOnly, "MDTools")
                    Me.Close()
                End Try
            Finally
                ' Runs for both GetObject and CreateObject results; oAppl stays Nothing when both
                ' fail.
                If oAppl IsNot Nothing Then
                    oAppl.Visible = True
                End If
            End Try
        End If

        Application.DoEvents()
        Application.DoEvents()

        Me.Close()

    End Sub

End Class
