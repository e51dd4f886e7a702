' Keeps the application's folder settings in a PARAM table, whose rows are keyed by param name,
' and saves that table as XML next to the executable. The constructor makes sure the temporary run
' folder exists. LeeConfigXML should run before CargaPARAM: CargaPARAM can then find saved rows,
' and where a row is missing it adds a default and rewrites the file. ActualizaCurdir switches the
' working folder, saves it, and enables or disables a form button depending on whether a report
' file is present.
Imports System.IO
Public Class config

    ''' <summary>
    ''' Holds the caller's table, which every read, seed and save in this class goes through.
    ''' </summary>
    Dim TBparam As ds.PARAMDataTable

    Public Property configDir As String
    Public Property curDir As String
    Public Property appDir As String
    Public Property planDir As String
    Public Property xPlanDir As String
    ''' <summary>
    ''' The run folder. Shared, because FuncionesGenerales.CrearBorrarDirectorioCorrida uses it
    ''' from the form's New, before any config exists.
    ''' </summary>
    Public Shared Property corridaDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "cyvenia")

    ''' <summary>
    ''' Keeps a reference to the caller's table and creates the system temp folder and corridaDir if
    ''' either is missing.
    ''' </summary>
    Public Sub New(ByRef tb As ds.PARAMDataTable)
        TBparam = tb
        appDir = Application.StartupPath
        If FileIO.FileSystem.DirectoryExists(IO.Path.GetTempPath()) = False Then
            Directory.CreateDirectory(IO.Path.GetTempPath())
        End If
        If FileIO.FileSystem.DirectoryExists(corridaDir) = False Then
            Directory.CreateDirectory(corridaDir)
        End If
    End Sub

    Public Sub LeeConfigXML()
        Dim sArch As String = Application.StartupPath + "/configvmargo.xml"
        ' If the file is missing, the table is left as it was, so CargaPARAM will seed defaults.
        If File.Exists(sArch) Then
            TBparam.ReadXml(sArch)
        End If

    End Sub

    Public Sub GuardaConfigXML()
        Dim sArch As String = Application.StartupPath + "/configvmargo.xml"
        Try
            TBparam.WriteXml(sArch)
        Catch ex As Exception
            MsgBox("GUARDAR CONFIG " + ex.Message)
        End Try
    End Sub

    Public Sub CargaPARAM()
        Dim dtr As ds.PARAMRow
        dtr = TBparam.FindByparam("CURDIR")

        curDir = FileSystem.CurDir()
        appDir = Application.StartupPath
        ' Always derived from appDir with a trailing slash, e.g. "/opt/app" gives
        ' "/opt/app/xPlantillas/".
        xPlanDir = appDir + "/xPlantillas/"
        planDir = appDir

        ' A stored CURDIR is used only if that folder still exists; otherwise the process's
        ' current folder stays.
        If IsNothing(dtr) = False Then
            If Directory.Exists(dtr.val_txt) Then
                curDir = dtr.val_txt
            End If
        Else
            ' The CURDIR, APPDIR and XPLANDIR rows are added only when CURDIR itself is absent.
            dtr = TBparam.NewPARAMRow
            dtr.param = "CURDIR"
            dtr.val_txt = FileSystem.CurDir()
            TBparam.AddPARAMRow(dtr)

            dtr = TBparam.NewPARAMRow
            dtr.param = "APPDIR"
            dtr.val_txt = appDir
            TBparam.AddPARAMRow(dtr)

            dtr = TBparam.NewPARAMRow
            dtr.param = "XPLANDIR"
            dtr.val_txt = xPlanDir
            TBparam.AddPARAMRow(dtr)
            GuardaConfigXML()
        End If

        dtr = TBparam.FindByparam("PLANDIR")
        ' Falls back to appDir when the PLANDIR row is missing or its folder no longer exists.
        planDir = appDir
        If IsNothing(dtr) = False Then
            If Directory.Exists(dtr.val_txt) Then
                planDir = dtr.val_txt
            End If
        Else
            dtr = TBparam.NewPARAMRow
            dtr.param = "PLANDIR"
            dtr.val_txt = planDir
            TBparam.AddPARAMRow(dtr)
            GuardaConfigXML()
        End If

        ' Later relative paths resolve against curDir.
        My.Computer.FileSystem.CurrentDirectory = curDir
    End Sub

    Public Sub ActualizaCurdir(nuevodir As String)
        Dim dtr As ds.PARAMRow
        dtr = TBparam.FindByparam("CURDIR")
        curDir = nuevodir
        If IsNothing(dtr) = False Then
            ' When CURDIR exists, the existing rows are updated in place and no rows are added.
            TBparam.FindByparam("CURDIR").val_txt = curDir
            TBparam.FindByparam("PLANDIR").val_txt = planDir
        Else
            dtr = TBparam.NewPARAMRow
            dtr.param = "CURDIR"
            dtr.val_txt = curDir
            TBparam.AddPARAMRow(dtr)

            dtr = TBparam.NewPARAMRow
            dtr.param = "APPDIR"
            dtr.val_txt = appDir
            TBparam.AddPARAMRow(dtr)

            dtr = TBparam.NewPARAMRow
            dtr.param = "PLANDIR"
            dtr.val_txt = planDir
            TBparam.AddPARAMRow(dtr)

            xPlanDir = appDir + "/xPlantillas/"
            dtr = TBparam.NewPARAMRow
            dtr.param = "XPLANDIR"
            dtr.val_txt = xPlanDir
            TBparam.AddPARAMRow(dtr)
            GuardaConfigXML()
        End If
        ' Saves on every call, so the new folder persists even when rows already existed.
        GuardaConfigXML()
        My.Computer.FileSystem.CurrentDirectory = curDir
        ' Checks the new folder, e.g. curDir "/work/c1" looks for "/work/c1/report/gendm.csv".
        If File.Exists(curDir + "/report/gendm.csv") Then
            FormCyveNia.BarButtonLeeGenDM.Enabled = True
        Else
            FormCyveNia.BarButtonLeeGenDM.Enabled = False
        End If

    End Sub

End Class
