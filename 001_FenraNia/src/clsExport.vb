' Packs a recipe file and the pictures it references into a zip archive, and unpacks such archives
' into a folder. Export needs two calls in order. ArrangeFiles copies the pictures into a gfx
' subfolder of a new randomly named work folder, rewrites each picture path to the relative gfx\
' form, saves the recipes file there and remembers the folder in sglbDestPath. ExportToFile then
' zips that folder through RecursiveZip and deletes it. The events report each step for progress
' display.
Option Strict On
Option Explicit On
Option Compare Binary

Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Checksums

Public Class clsExport
    ''' <summary>
    ''' Recipe collection that ArrangeFiles reads and rewrites in place; it must be set before
    ''' ArrangeFiles, which reads its Filename directly.
    ''' </summary>
    Private oSrcRecipeColl As clsRecipeCollection = Nothing
    Private o_settings As clsSettings = Nothing
    ''' <summary>
    ''' Work folder created by the last ArrangeFiles call, ending in a backslash; ExportToFile zips
    ''' it when no source folder is passed.
    ''' </summary>
    Private sglbDestPath As String = ""
    Public Event ZipFileCreated(ByVal sZIPFilename As String)
    Public Event ZippingFile(ByVal sSrcFilename As String)
    Public Event ArrangeRecipe(ByVal sRecipename As String)
    Public Event ArrangeInfo(ByVal sInfoname As String)
    Public Event SavingRecipesFile(ByVal sFilename As String)
    Public Event CopyFile(ByVal sSrcFilename As String, ByVal sDestFilename As String)
    Public Event ArrangeField(ByVal sFieldname As String)

    Public Property RecipeCollection() As clsRecipeCollection
        Get
            Return oSrcRecipeColl
        End Get
        Set(ByVal Value As clsRecipeCollection)
            oSrcRecipeColl = Value
        End Set
    End Property

    Public Function SetSettingsClass(ByVal oSettings As clsSettings) As Object
        o_settings = oSettings
    End Function

    ''' <summary>
    ''' Extracts each entry under sDestPath, creating folders as needed, and returns True once the
    ''' archive is read to its end. A missing archive, or a ZipException shown in a message box,
    ''' gives False; other exceptions propagate after Finally closes the streams.
    ''' </summary>
    Public Function ImportToPath(ByVal sZIPFile As String, ByVal sDestPath As String) As Boolean
        If File.Exists(sZIPFile) Then
            Dim s As New ZipInputStream(File.OpenRead(sZIPFile))
            Dim theEntry As ZipEntry = Nothing
            Dim sFilename As String = ""
            Dim sDirectory As String = ""
            Dim streamWriter As FileStream = Nothing

            Try
                Do
                    theEntry = s.GetNextEntry()
                    If theEntry Is Nothing Then
                        Exit Do
                    End If

                    sDirectory = theEntry.Name
                    sDirectory = sDirectory.Replace("/", "\")

                    ' Skips, without writing, any entry whose resolved name would land outside
                    ' sDestPath, for example one containing ..\ segments.
                    If Not IsInsideFolder(sDestPath & "\", sDestPath & "\" & sDirectory) Then
                        s.CloseEntry()
                        Continue Do
                    End If

                    ' Splits off the file name: for entry gfx/a.png and sDestPath C:\D, the last
                    ' piece of C:\D\gfx\a.png is blanked, giving folder C:\D\gfx\ and, below, the
                    ' file name a.png.
                    sFilename = sDestPath & "\" & sDirectory
                    Dim pieces() As String = Split(sFilename, "\")
                    pieces(UBound(pieces)) = ""
                    sFilename = Join(pieces, "\")

                    If Not Directory.Exists(sFilename) Then
                        Directory.CreateDirectory(sFilename)
                    End If

                    pieces = Split(sDirectory, "\")
                    sDirectory = pieces(UBound(pieces))

                    streamWriter = File.Create(sFilename & sDirectory)

                    ' data(size) holds 2049 bytes because a VB array bound is its upper index;
                    ' each Read returns up to that many decompressed bytes and returns 0 at the
                    ' entry's end.
                    Dim size As Integer = 2048
                    Dim data(size) As Byte
                    Do
                        size = s.Read(data, 0, data.Length)
                        If size > 0 Then
                            streamWriter.Write(data, 0, size)
                        Else
                            Exit Do
                        End If
                    Loop

                    streamWriter.Close()
                    s.CloseEntry()
                Loop
            Catch ex As ZipException
                MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                If Not streamWriter Is Nothing Then streamWriter.Close()
                s.Close()
            End Try
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' GetFullPath resolves . and .. segments in both paths before comparing, and the base gets a
    ''' trailing separator so C:\D\ does not match C:\DX\file. The comparison ignores case, and any
    ''' path GetFullPath rejects counts as outside.
    ''' </summary>
    Private Shared Function IsInsideFolder(ByVal sBasePath As String, ByVal sPath As String) As Boolean
        Try
            Dim sBase As String = Path.GetFullPath(sBasePath.Replace("\"c, Path.DirectorySeparatorChar))
            If Not sBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                sBase &= Path.DirectorySeparatorChar.ToString()
            End If
            Dim sFull As String = Path.GetFullPath(sPath.Replace("\"c, Path.DirectorySeparatorChar))
            Return sFull.StartsWith(sBase, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Zips sSrcDir, or the folder left by ArrangeFiles when none is given, into sDestFile at level
    ''' 9, then deletes the source folder recursively, ignoring deletion errors. A missing source
    ''' folder returns True without creating an archive; otherwise ZipFileCreated is raised and True
    ''' is returned.
    ''' </summary>
    Public Function ExportToFile(ByVal sDestFile As String, Optional ByVal sSrcDir As String = "") As Boolean
        Dim crc As New Crc32()
        Dim sSrcPath As String = ""
        If sSrcDir = "" Then
            If Directory.Exists(sglbDestPath) Then
                sSrcPath = sglbDestPath
            Else
                Return True
            End If
        Else
            If Directory.Exists(sSrcDir) Then
                sSrcPath = sSrcDir
            Else
                Return True
            End If
        End If
        Dim ZipOutStream As New ZipOutputStream(File.Create(sDestFile))
        ' change the level to Zip.ZipOutputStream.SetLevel(0,..5..,9) where 0<s<9 to set the compression setting
        '    0 = no compression
        '    9 = highest compression (slowest)
        ZipOutStream.SetLevel(9)
        ' Set some comment information in the zip file
        ZipOutStream.SetComment("Recipe Archive - created by Recipe Manager," & vbCrLf & _
                                "Copyright 2005 by Sample Devices, Germany" & vbCrLf & _
                                "*****************" & vbCrLf & _
                                "visit http://www.sample-vendor.example for further details")
        RecursiveZip(sSrcPath, "", crc, ZipOutStream)

        ZipOutStream.Finish()
        ZipOutStream.Close()
        Try
            ' The work folder is removed even if RecursiveZip reported an error for part of it, so
            ' afterward its contents exist only in the archive.
            Directory.Delete(sSrcPath, True)
        Catch ex As Exception

        End Try


        RaiseEvent ZipFileCreated(sDestFile)
        Return True
    End Function

    ''' <summary>
    ''' Reads each file of sSrcDir whole into memory and computes its CRC32 and size for the entry
    ''' header. It writes the file to the shared output stream, then recurses into each subfolder
    ''' with the same stream.
    ''' </summary>
    Private Sub RecursiveZip(ByVal sSrcDir As String, ByVal sArchiveRootPath As String, ByVal objCRC32 As Crc32, ByVal strmZipOutputStream As ZipOutputStream)
        Dim strSubDirs() As String
        Dim strFiles() As String
        Dim sDirname As String
        Dim sFilename As String
        Dim sZIPFilename As String = ""
        Dim indx As Short = 0
        Dim sArchivePath() As String

        Dim strmFile As System.IO.FileStream
        Dim byBuffer() As Byte
        Dim objItem As ZipEntry

        Try
            strSubDirs = Directory.GetDirectories(sSrcDir)
            strFiles = Directory.GetFiles(sSrcDir)
            For Each sFilename In strFiles
                strmFile = File.OpenRead(sFilename)
                ' The buffer length equals the file length; an empty file gives an empty array, so
                ' a zero-byte entry is written.
                ReDim byBuffer(CInt(strmFile.Length - 1))

                sZIPFilename = ZipEntry.CleanName(sFilename)

                ' A file with a gfx folder, matched case-insensitively, anywhere in its path is
                ' stored as gfx\name; any other file is stored under its bare name. For pieces
                ' Temp, BVMRM_5, gfx, p.png, the loop exits at indx 2 of 3 and keeps gfx\p.png;
                ' for rec.xml the loop runs past the last index, so the bare name is used.
                sArchivePath = Split(sZIPFilename, "/")
                For indx = 0 To CShort(UBound(sArchivePath))
                    If LCase(sArchivePath(indx)) = "gfx" Then
                        sZIPFilename = "gfx\" & sArchivePath(UBound(sArchivePath))
                        Exit For
                    End If
                Next
                If indx >= UBound(sArchivePath) Then
                    sZIPFilename = sArchivePath(UBound(sArchivePath))
                End If

                RaiseEvent ZippingFile(sFilename)

                strmFile.Read(byBuffer, 0, byBuffer.Length)

                ' CleanName turns the backslash of gfx\name into a forward slash, so the archive
                ' holds gfx/name, which ImportToPath maps back to a gfx subfolder.
                objItem = New ZipEntry(ZipEntry.CleanName(sZIPFilename))
                objItem.DateTime = DateTime.Now
                objItem.Size = strmFile.Length
                strmFile.Close()

                objCRC32.Reset()
                objCRC32.Update(byBuffer)
                objItem.Crc = objCRC32.Value

                strmZipOutputStream.PutNextEntry(objItem)
                strmZipOutputStream.Write(byBuffer, 0, byBuffer.Length)

            Next

            For Each sDirname In strSubDirs
                RecursiveZip(sDirname, sArchiveRootPath, objCRC32, strmZipOutputStream)
            Next

        Catch ex As Exception
            ' An error ends this folder's remaining files and subfolders, but the caller still
            ' finishes the archive. The file being read is released.
            If Not strmFile Is Nothing Then strmFile.Close()
            MessageBox.Show(ex.Message, "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the export work folder: a new BVMRM_ folder under sDestPath, or under the system temp
    ''' folder when sDestPath is empty or missing, holding a gfx subfolder and a copy of the recipes
    ''' file under its own name. Returns False with a message when the recipes file is missing or
    ''' its name has no folder part.
    ''' </summary>
    Public Function ArrangeFiles(Optional ByVal sDestPath As String = "") As Boolean
        Dim colFields As Collection
        Dim colInfos As Collection
        Dim oRCol As Microsoft.VisualBasic.Collection
        Dim sSrcPic As String = ""
        Dim lFoldernumber As Long = 0
        Dim sFolderAppendix As String = ""
        Dim sTempPath As String = ""
        Dim oField As clsField
        Dim oInfo As clsRecPatInfo
        Dim oObj As Object = Nothing

        If sDestPath = "" Or Not Directory.Exists(sDestPath) Then
            sDestPath = IO.Path.GetTempPath
        Else
            If Right(sDestPath, 1) <> "\" Then
                sDestPath &= "\"
            End If
        End If

        sTempPath = sDestPath
        ' Draws numbers until no folder of that name exists: Int(1000000000 * Rnd()) + 1 lies in 1
        ' to 1000000000, so Rnd() = 0.25 gives BVMRM_250000001. The folder itself is created by
        ' the CreateDirectory call for gfx below.
        Do
            Randomize()
            lFoldernumber = CInt(Int((1000000000 * Rnd()) + 1))
            sFolderAppendix = CStr(lFoldernumber)
            sTempPath = sDestPath & "BVMRM_" & sFolderAppendix
        Loop While Directory.Exists(sTempPath)

        sDestPath &= "BVMRM_" & sFolderAppendix & "\"
        sglbDestPath = sDestPath

        If File.Exists(oSrcRecipeColl.Filename) Then
            Dim sDestFile() As String = Split(oSrcRecipeColl.Filename, Path.DirectorySeparatorChar)
            Dim sDestFname As String
            ' The recipe filename must contain a folder; a bare name is reported as not found.
            If UBound(sDestFile) > 0 Then
                sDestFname = sDestFile(UBound(sDestFile))
                Directory.CreateDirectory(sDestPath & "gfx")
                oRCol = oSrcRecipeColl.RecipesCollection

                ' Iterates over an ArrayList copy because each recipe is deleted from and re-added
                ' to the collection inside the loop.
                For Each oObj In New ArrayList(oRCol)
                    If TypeOf (oObj) Is clsRecipe Then
                        Dim oCurrFileRec As clsRecipe = CType(oObj, clsRecipe)

                        RaiseEvent ArrangeRecipe(CStr(oCurrFileRec.RecipeNumber))

                        colInfos = oCurrFileRec.GetAllInfos

                        For Each oInfo In colInfos
                            ' Eventually copy connected Pics to the destination directory
                            RaiseEvent ArrangeInfo(oInfo.Name)

                            ' A picture is copied only when its path has a folder part and the
                            ' file exists. It goes to gfx\ under its bare name, overwriting a
                            ' same-named picture copied earlier, and the info's path becomes
                            ' relative before the info is replaced by culture.
                            sSrcPic = oInfo.PictureFile
                            sDestFile = Split(sSrcPic, Path.DirectorySeparatorChar)
                            If UBound(sDestFile) > 0 Then
                                If File.Exists(sSrcPic) Then

                                    RaiseEvent CopyFile(sSrcPic, sDestPath & "gfx\" & sDestFile(UBound(sDestFile)))

                                    File.Copy(sSrcPic, sDestPath & "gfx\" & sDestFile(UBound(sDestFile)), True)

                                    oInfo.PictureFile = "gfx\" & sDestFile(UBound(sDestFile))
                                    oCurrFileRec.DeleteInfo(oInfo.CultureInfo)
                                    oCurrFileRec.AddInfo(oInfo)
                                End If
                                oInfo = Nothing
                            End If
                        Next

                        ' adjust the filename for the patterns
                        colFields = oCurrFileRec.GetAllFields

                        ' Fields get the same picture handling as recipe infos; each field is then
                        ' replaced in the recipe by ID and the recipe in the collection, so the
                        ' source collection ends up holding the relative gfx\ paths.
                        For Each oField In New ArrayList(colFields)
                            RaiseEvent ArrangeField(oField.ID)

                            colInfos = oField.GetAllInfos
                            For Each oInfo In colInfos
                                RaiseEvent ArrangeInfo(oInfo.Name)

                                sSrcPic = oInfo.PictureFile
                                sDestFile = Split(sSrcPic, Path.DirectorySeparatorChar)
                                If UBound(sDestFile) > 0 AndAlso File.Exists(sSrcPic) Then

                                    RaiseEvent CopyFile(sSrcPic, sDestPath & "gfx\" & sDestFile(UBound(sDestFile)))

                                    File.Copy(sSrcPic, sDestPath & "gfx\" & sDestFile(UBound(sDestFile)), True)
                                    oInfo.PictureFile = "gfx\" & sDestFile(UBound(sDestFile))
                                    oField.DeleteInfo(oInfo.CultureInfo)
                                    oField.AddInfo(oInfo)
                                    oInfo = Nothing
                                End If
                            Next
                            oCurrFileRec.DeleteField(CLng(oField.ID))
                            oCurrFileRec.AddField(oField)
                        Next
                        oSrcRecipeColl.DeleteRecipe(oCurrFileRec.ID)
                        oSrcRecipeColl.AddRecipe(oCurrFileRec)
                        oCurrFileRec = Nothing
                    End If
                Next

                RaiseEvent SavingRecipesFile(sDestPath & sDestFname)
                oSrcRecipeColl.SaveRecipes(sDestPath & sDestFname)

            Else
                MessageBox.Show("Recipes file could not be found.", "Internal Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Else
            MessageBox.Show("Recipes file could not be found.", "Internal Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Compresses one existing file into a new archive holding a single entry named ZippedFile,
    ''' reading nBlockSize + 1 bytes per block; a missing source throws FileNotFoundException before
    ''' anything is created.
    ''' </summary>
    Public Shared Sub ZipFile(ByVal strFileToZip As String, ByVal strZippedFile As String, ByVal nCompressionLevel As Integer, ByVal nBlockSize As Integer)
        If Not File.Exists(strFileToZip) Then
            Throw New FileNotFoundException("The specified file " & strFileToZip & "could not be found. " & _
                                            "Zipping aborted.")
        End If

        Dim strmZipOutputStream As ZipOutputStream
        Dim strmFileStream As FileStream = New FileStream(strFileToZip, FileMode.Open, FileAccess.Read)
        Dim strmZipOutFile As FileStream = File.Create(strZippedFile)

        ' Create a zip entry for the file being zipped
        Dim objZipEntry As New ZipEntry("ZippedFile")

        strmZipOutputStream = New ZipOutputStream(strmZipOutFile)
        Dim nSize As Integer

        ' Store the entry in ZipEntry
        strmZipOutputStream.PutNextEntry(objZipEntry)

        ' Set the compression of the ZipOutputStream (0-9) 
        ' 0 = no compression, 9= maximum compression
        strmZipOutputStream.SetLevel(nCompressionLevel)

        Dim abyBuffer(nBlockSize) As Byte

        nSize = strmFileStream.Read(abyBuffer, 0, abyBuffer.Length)

        strmZipOutputStream.Write(abyBuffer, 0, nSize)
        Try
            ' Counts bytes read until they reach the file length: for 5000 bytes and nBlockSize
            ' 2047, the reads return 2048, 2048 and 904. On an error both streams are closed and
            ' the exception is rethrown.
            Do While (nSize < strmFileStream.Length)
                ' Write the block
                Dim nSizeRead As Integer = strmFileStream.Read(abyBuffer, 0, abyBuffer.Length)
                strmZipOutputStream.Write(abyBuffer, 0, nSizeRead)
                nSize += nSizeRead
            Loop

        Catch ex As Exception
            strmZipOutputStream.Close()
            strmFileStream.Close()
            Throw ex
        End Try
        strmZipOutputStream.Finish()
        strmZipOutputStream.Close()
        strmFileStream.Close()
    End Sub

End Class
