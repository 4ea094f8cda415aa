Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' A strongly typed resource class for looking up the images in Resources.resx
    ''' (blank placeholder art).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PhoneNumberFilesExt.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property _014_view() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_014_view")
            End Get
        End Property

        Friend ReadOnly Property _1266059672_package_settings1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1266059672_package_settings1")
            End Get
        End Property

        Friend ReadOnly Property _1290358183_media_playlist_clear() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1290358183_media_playlist_clear")
            End Get
        End Property

        Friend ReadOnly Property _1290359143_trashcan_empty() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1290359143_trashcan_empty")
            End Get
        End Property

        Friend ReadOnly Property _1299751234_media_playlist_clear() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1299751234_media_playlist_clear")
            End Get
        End Property

        Friend ReadOnly Property _1299752022_key() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1299752022_key")
            End Get
        End Property

        Friend ReadOnly Property application_exit() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("application_exit")
            End Get
        End Property

        Friend ReadOnly Property ed_delete() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("ed_delete")
            End Get
        End Property

        Friend ReadOnly Property fileclose() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("fileclose")
            End Get
        End Property

        Friend ReadOnly Property filter_16x16() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("filter_16x16")
            End Get
        End Property

        Friend ReadOnly Property folder_open_document_text() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("folder_open_document_text")
            End Get
        End Property

        Friend ReadOnly Property page_save_16() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("page_save_16")
            End Get
        End Property

        Friend ReadOnly Property pn_add_source_copy() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("pn_add_source_copy")
            End Get
        End Property
    End Module
End Namespace
