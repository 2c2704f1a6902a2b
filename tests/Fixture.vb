Imports System.Configuration
Imports System.Security.Cryptography

' Files of the tests' own, and the two ways the tests start the program: its own start in this
' process (setup mode), and ValviRa.exe as a process of its own (Export=True).
Friend Module Fixture

    Friend ReadOnly Property Settings As ValviRa.My.MySettings = ValviRa.My.MySettings.Default

    Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "ValviRa.Tests", Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' A matrix file as the program keeps it: the CynovikDiscMatrix data set with its schema.
    Sub WriteMatrix(fileName As String, ParamArray codeThenPerc() As Double)
        Dim matrix As New CynovikDiscMatrix
        For i = 0 To codeThenPerc.Length - 1 Step 2
            matrix.DiscountMatrix.AddDiscountMatrixRow(CShort(codeThenPerc(i)), codeThenPerc(i + 1))
        Next
        matrix.WriteXml(fileName, XmlWriteMode.WriteSchema)
    End Sub

    ' Points My.Settings at a new folder: a stock file and a special-price file holding the given
    ' lines after their header lines, the matrix file, and the KFI file.
    Function PointSettingsAt(stock As String(), specialPrices As String(), ParamArray codeThenPerc() As Double) As String
        Dim folder = NewFolder()
        Settings.StockMasterFile = Path.Combine(folder, "stkmasprc.txt")
        File.WriteAllLines(Settings.StockMasterFile, {"StockCode|Group|Description|PackQty|Qty|ListPrice|DiscCode"}.Concat(stock))
        Settings.SPFile = Path.Combine(folder, "custspprc.txt")
        File.WriteAllLines(Settings.SPFile, {"CustCode|StockCode|MaxQtyBreak|NetPrice|FlagType"}.Concat(specialPrices))
        Settings.ConfigPath = folder
        Settings.DiscMatrixFile = Path.Combine(folder, "CynovikDiscMatrix.XML")
        WriteMatrix(Settings.DiscMatrixFile, codeThenPerc)
        Settings.SPKFIFile = Path.Combine(folder, "CynovikSupplierSP.KFI")
        Settings.CynovikSupplierCode = "HYDRA"
        Settings.UseLocations = True
        Settings.StockDPs = 2
        Return folder
    End Function

    ' Runs the program's own start in setup mode. Once the setup screen is up, it is handed to look
    ' and then closed, which ends the start. Returns the first form, which loaded the files.
    Function StartSetup(look As Action(Of frmAmendDiscounts)) As frmCynovikToAttache
        Dim first = ValviRa.My.MyProject.Forms.frmCynovikToAttache
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim setup = Application.OpenForms.OfType(Of frmAmendDiscounts)().FirstOrDefault()
                If setup Is Nothing OrElse Not first.IsDisposed Then Return
                timer.Stop()
                look(setup)
                setup.Close()
            End Sub
        timer.Start()
        mCommon.Main()
        timer.Dispose()
        Return first
    End Function

    ' Starts ValviRa.exe with the argument given and the settings that My.Settings holds now, in a
    ' user.config that names all nine, as Mono keeps it under XDG_DATA_HOME. The log goes under
    ' XDG_CONFIG_HOME, which is the folder returned.
    Function StartProgram(argument As String) As (Process As Process, Home As String)
        Dim exe = Path.GetFullPath("ValviRa.exe")
        Dim hash = BitConverter.ToString(SHA1.Create().ComputeHash(Text.Encoding.UTF8.GetBytes("file://" & exe))).Replace("-", "").ToLower()
        Dim home = NewFolder()
        Dim folder = Path.Combine(home, "ValviRa", "ValviRa.exe_Url_" & hash)
        Directory.CreateDirectory(folder)
        Dim config = <configuration>
                         <configSections>
                             <sectionGroup name="userSettings" type="System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">
                                 <section name="ValviRa.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" allowExeDefinition="MachineToLocalUser" requirePermission="false"/>
                             </sectionGroup>
                         </configSections>
                         <userSettings>
                             <ValviRa.My.MySettings>
                                 <%= From setting In Settings.Properties.Cast(Of SettingsProperty)()
                                     Select <setting name=<%= setting.Name %> serializeAs="String"><value><%= Settings(setting.Name).ToString() %></value></setting> %>
                             </ValviRa.My.MySettings>
                         </userSettings>
                     </configuration>
        config.Save(Path.Combine(folder, "user.config"))
        Dim start As New ProcessStartInfo("mono", """" & exe & """ " & argument) With {.UseShellExecute = False}
        start.EnvironmentVariables("XDG_DATA_HOME") = home
        start.EnvironmentVariables("XDG_CONFIG_HOME") = home
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Return (Process.Start(start), home)
    End Function

    ' Runs the export as a user does. Returns the KFI file's lines and the folder of the log.
    Function Export() As (Lines As String(), Home As String)
        Dim program = StartProgram("Export=True")
        Assert.True(program.Process.WaitForExit(60000), "the export did not end")
        Return (File.ReadAllLines(Settings.SPKFIFile), program.Home)
    End Function
End Module
