Namespace My.Resources

    ''' <summary>The program's resource file: the revision log, the default generator script and the report logos.</summary>
    Friend Module Resource1

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MILATRO.Resource1", GetType(Resource1).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Revisions() As String
            Get
                Return ResourceManager.GetString("Revisions")
            End Get
        End Property

        Friend ReadOnly Property MILATRO_ViperScript_Secure__Ver12() As String
            Get
                Return ResourceManager.GetString("MILATRO_ViperScript_Secure__Ver12")
            End Get
        End Property

        ''' <summary>Blank placeholder for the report logo.</summary>
        Friend ReadOnly Property BC_Logo() As Global.System.Drawing.Bitmap
            Get
                Return BlankPicture(300, 80)
            End Get
        End Property

        ''' <summary>Blank placeholder for the second report logo.</summary>
        Friend ReadOnly Property MivaVo() As Global.System.Drawing.Bitmap
            Get
                Return BlankPicture(300, 80)
            End Get
        End Property

        Private Function BlankPicture(ByVal width As Integer, ByVal height As Integer) As Global.System.Drawing.Bitmap
            Dim bmp As New Global.System.Drawing.Bitmap(width, height)
            Using g As Global.System.Drawing.Graphics = Global.System.Drawing.Graphics.FromImage(bmp)
                g.Clear(Global.System.Drawing.Color.White)
            End Using
            Return bmp
        End Function

    End Module

End Namespace
