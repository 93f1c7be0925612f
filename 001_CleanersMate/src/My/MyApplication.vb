' Runs at application start to move the user's database into the shared common application data
' folder, apply the database update routines, and then load and check the license before the main
' form opens. The startup handler first chooses a source database, copies it or a blank template
' into place, runs the updates and deletes the old copy. It then loads the license into a shared
' field, looping on an evaluation dialog while none is valid. Last, it reads the license's product
' info and sets the global edition, evaluation and brand flags. InstallLicense and the License
' property share that same field.
Imports IxroNex.Licensing

Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' XML license settings, passed unchanged to GetLicense.
        ''' </summary>
        Private Const LICENSE_PARAMETERS As String = "<AuthenticatedLicenseParameters>  <EncryptedLicenseParameters>    <ProductName>CleanersMate</ProductName>    <RSAKeyValue>      <Modulus>lxr4MG94DN1qgOrIAr/c54XF2RVwA553WKUBzaRN1OVP8/mc+w4uYEOsJfpChd9sm4TH9E5uK1t8f8oBEE5iA0FbZW1BHH5cNo9dgKQEfR+z2VPoS+u1ssnrPyhm/KwH9sw/+NZ1UzJmGNKLdEz+nHUccxIgBFNcR3isJPj3YEc=</Modulus>      <Exponent>AQAB</Exponent>    </RSAKeyValue>    <DesignSignature>Tbi3eJcFQ2Bj5B6x1xQYE8qMOqwY59luRHMHk18fQnCF3QeU9ddzII+Cj2yQ3Yw90WjzCHnrE8j7EbUCsGmNINdOTZvJhpoAL7S6mYORmi1Bfs4y0rP80YuSwgc7vvDH9qbD60RAUj8VA+3uTvXozbIUryBcKDeFrQHhO5k162I=</DesignSignature>    <RuntimeSignature>HQ36TmkFHsCceULwd2n7k9PKrweSY5hZm0QWXBhUTjmGhN9lh5an4cmRUI7GiwH4V3inodKhXXyhKnz8/dkUcFRNaYcTIdqM2XXF8I66E/hJoTq0yZvKL+IVvmiIuR11/WgF+/szR023Lf6nLHJ4/mDM7DU1DEJTR58Z/IvameM=</RuntimeSignature>    <KeyStrength>7</KeyStrength>  </EncryptedLicenseParameters>  <AuthenticationServerURL>http://licenseserver.example/authenticate/AuthenticationService.asmx</AuthenticationServerURL>  <ServerRSAKeyValue>    <Modulus>lxr4MG94DN1qgOrIAr/c54XF2RVwA553WKUBzaRN1OVP8/mc+w4uYEOsJfpChd9sm4TH9E5uK1t8f8oBEE5iA0FbZW1BHH5cNo9dgKQEfR+z2VPoS+u1ssnrPyhm/KwH9sw/+NZ1UzJmGNKLdEz+nHUccxIgBFNcR3isJPj3YEc=</Modulus>    <Exponent>AQAB</Exponent>  </ServerRSAKeyValue></AuthenticatedLicenseParameters>"

        ''' <summary>
        ''' Shared license. It is set by startup and InstallLicense and read through License;
        ''' Nothing means no valid license is loaded.
        ''' </summary>
        Private Shared _license As AuthenticatedLicense
        Private Shared _licenseFile As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\CleanersMate.lic"
        ''' <summary>
        ''' Any e.Cancel = True set below stops the application before its main form is shown.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            'MOVE Existing Users Data If Exist To Common Data

            Dim _existingFile As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\CleanersMate\Data\origdb.mdb"
            Dim _newFile As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\CleanersMate\Data\cleanersmate.mdb"
            Dim _templateFile As String = System.Windows.Forms.Application.StartupPath + "\Data\cleanersmate.mdb"

            ' Points |DataDirectory| in connection strings at the common folder, so the database
            ' is read from there and not from the install folder.
            AppDomain.CurrentDomain.SetData("DataDirectory", System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\CleanersMate")
            Create_Data_Folder(_newFile, " Database", True)


            Dim commonfilechangedate As Date
            Dim localfilechangedate As Date
            Dim _virtualfile As String
            Dim _copyFailed As Boolean = False
            Dim _myLicense As AuthenticatedLicenseProvider
            ' Under Windows file virtualization, writes to Program Files can be redirected to this
            ' per-user VirtualStore path, so a user's newer data may be found here.
            _virtualfile = "C:\Users\" + System.Environment.UserName + "\AppData\Local\VirtualStore\Program Files\TorreRex\CleanersMate\Data\cleanersmate.mdb"
            ' Uses the virtualized copy as the source only if it exists, the common-folder copy
            ' exists, and the virtualized one was written later. Any error here is ignored and the
            ' original source is kept.
            Try
                If System.IO.File.Exists(_virtualfile) Then
                    localfilechangedate = System.IO.File.GetLastWriteTime(_virtualfile)
                    If System.IO.File.Exists(_existingFile) Then
                        commonfilechangedate = System.IO.File.GetLastWriteTime(_existingFile)
                        If localfilechangedate > commonfilechangedate Then
                            _existingFile = _virtualfile
                        End If
                    End If
                End If

            Catch ex As Exception

            End Try


            ' Nothing is copied once the target exists, so an existing database is never
            ' overwritten. With no source file, the blank template from the install folder is
            ' used.
            Try
                If Not System.IO.File.Exists(_newFile) Then
                    If System.IO.File.Exists(_existingFile) Then
                        If Not System.IO.File.Exists(_newFile) Then
                            ' The flag is raised before the copy and lowered after it. If Copy
                            ' throws, the flag stays True and the delete below leaves the source
                            ' file in place.
                            _copyFailed = True
                            System.IO.File.Copy(_existingFile, _newFile)
                            _copyFailed = False
                        End If
                    Else
                        System.IO.File.Copy(_templateFile, _newFile)
                    End If

                End If

                ' These update routines run in this order on every start, after the copy. A copy
                ' failure skips all of them, because control jumps to the Catch.
                Insert_Tax_Fields()
                SearchProc_Update()
                ver1_4_Update()
                ver1_4_1_Update()
                Do_Updates()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Restoring your Existing Data" + vbCrLf + "Please check your data, and if necesary restore a backup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

            Try
                ' Removes the source once the copy has not failed. If the virtualized file was
                ' chosen above, that file is the one deleted.
                If Not _copyFailed AndAlso System.IO.File.Exists(_existingFile) Then
                    System.IO.File.Delete(_existingFile)
                End If
            Catch ex As Exception

            End Try
            _existingFile = Nothing
            _newFile = Nothing
            _templateFile = Nothing


            _myLicense = New AuthenticatedLicenseProvider
            ' Loads the license from the shared license file, or gives Nothing when none is
            ' installed or it fails validation.
            _license = _myLicense.GetLicense(LICENSE_PARAMETERS, _licenseFile, True)
            ' Security
            While _license Is Nothing
                ' No license has been installed or the installed license did
                ' not pass validation.
                Dim dlg As New EvaluationDialog("EvalPassword")
                ' Continue runs the program in evaluation mode, and Exit cancels startup.
                ' InstallLicense sets _license, so a successful install ends the loop and a failed
                ' one shows the dialog again.
                Select Case dlg.ShowDialog()
                    Case EvaluationDialogResult.Continue
                        gblIsEval = True
                        Exit While
                    Case EvaluationDialogResult.Exit
                        Try
                            HideSplashScreen()
                        Catch ex As Exception

                        End Try
                        e.Cancel = True
                        Exit While
                    Case EvaluationDialogResult.InstallLicense
                        InstallLicense()
                End Select
            End While


            ' Nothing is left here only after the user chose Continue or Exit.
            If Not _license Is Nothing Then
                Dim _productinfo As String
                Dim _stringinfo As String
                Dim _myStringCollection(3) As String
                Dim _90 As Boolean = False
                Dim _180 As Boolean = False

                _productinfo = _license.ProductInfo
                ' Product info is a list of tokens separated by ";". Each token sets a flag. The
                ' token 30 shows the expiry dialog using whatever flags earlier tokens set.
                _myStringCollection = _productinfo.Split(";")
                For Each _stringinfo In _myStringCollection
                    Select Case _stringinfo
                        Case "FR"
                            gblIsFranchise = True
                        Case "+"
                            gblIsPlus = True
                        Case "PRO"
                            gblIsPro = True
                        Case "*"
                            gblIsFree = True
                        ' The 90 and 180 tokens only affect the dialog if they come before 30. For
                        ' "FR;90;30" the dialog uses the LicFR30 key with TrialDays 90. For
                        ' "30;90" the dialog is shown before _90 is set.
                        Case 90
                            _90 = True
                        Case 180
                            _180 = True
                        Case 30
                            Dim dlg As EvaluationDialog
                            Dim expirartion As String
                            If gblIsFranchise = True Then
                                expirartion = "LicFR30"
                            Else
                                expirartion = "Lic30"
                            End If
                            dlg = New EvaluationDialog(expirartion)
                            If _90 = True Then
                                dlg.TrialDays = 90
                            End If

                            If _180 = True Then
                                dlg.TrialDays = 180
                            End If
                            Select Case dlg.ShowDialog()
                                Case EvaluationDialogResult.Continue
                                    gblIsEval = True
                                Case EvaluationDialogResult.Exit
                                    Try
                                        HideSplashScreen()
                                    Catch ex As Exception

                                    End Try
                                    e.Cancel = True
                                Case EvaluationDialogResult.InstallLicense
                                    ' The license is cleared first, so a still-Nothing result
                                    ' after the install dialog means no license was installed, and
                                    ' startup is then cancelled.
                                    _license = Nothing
                                    InstallLicense()
                                    If _license Is Nothing Then
                                        Try
                                            HideSplashScreen()
                                        Catch ex As Exception

                                        End Try
                                        e.Cancel = True
                                    End If
                            End Select
                        Case "x1"
                            gblBrand = 1
                    End Select
                Next

            End If
        End Sub

        ''' <summary>
        ''' Returns the license loaded at startup or by the last InstallLicense call, or Nothing in
        ''' evaluation mode.
        ''' </summary>
        Public ReadOnly Property License() As AuthenticatedLicense
            Get
                Return _license
            End Get
        End Property

        Public Sub InstallLicense()
            ' This method displays the dialog for the user to install
            ' the license into the shared license file.
            Dim dlg As New AuthenticatedLicenseInstallForm
            ' The current license is passed into the install form, and its result replaces the
            ' shared field, which may become Nothing.
            _license = dlg.ShowDialog(_licenseFile, _license)
        End Sub

    End Class
End Namespace
