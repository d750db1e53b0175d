Namespace Almanac
''' <summary>
''' Every member here is shared by the whole application, so a value set by one form stays visible
''' to all others until something overwrites it.
''' </summary>
Module mGlobals
'*************************************************************************************************
'* Almanac: Description
'*
'*  This module is for Almanac globals
'*
'*  Modified 11/01/2008
'*************************************************************************************************
    'Path Globals
    'Path to program install directory
    Public strALNCAppPath As String
    'Path to Master Database
    Public strALNCMaster As String
    'Path to Almanac Default Databases
    Public strALNCDbasePath As String
    'Path to ALNC2011
    Public strALNC2011Path As String
    'Path to Projects Directory
    Public strALNCProjPath As String
    'Path to Runs Directory
    Public strALNCRunPath As String
    'Path to projects to batch
    Public strBatchPath As String
    'Paths to SSURGO shape and tabular data
    Public strSsurgoShapePath As String = ""
    ''' <summary>
    ''' These two start as empty strings, while the other paths start as Nothing, so a check for an
    ''' unset path must handle both.
    ''' </summary>
    Public strSsurgoTabularPath As String = ""
    'Holds Line Number of Error
    Public strErrorLine As String = ""

    'Project Globals
    Public strProjName As String                    'Project Directory Name
    ''' <summary>
    ''' Stays 0 until a project is opened.
    ''' </summary>
    Public intProjID As Integer                     'Primary Key for Project
    Public strDefaulCrop As String                  'Default Crop for Project
    ''' <summary>
    ''' Both are 0 until a project sets them, and 0,0 is also a real location, so 0 does not mean
    ''' unset.
    ''' </summary>
    Public valLat As Double
    Public valLon As Double
    Public valStartYear As Integer
    'Selected Map Unit Globals
    Public strMUKey As String
    Public strMUSYM As String
    Public strMUNAME As String
    Public intSoilFID As Integer

    Public bDoneSoils As Boolean = False
    Public bDoneWeather As Boolean = False
    Public cntLoadRecs As Integer = 0
    Public bCntyLabels As Boolean = False
    Public bSoilLabels As Boolean = False
    Public bALNCRun As Boolean = False              'Done after ALNC process

    Public bBatchDatabase As Boolean = False        'Batching Projects from database
    Public bBatchFile As Boolean = False            'Batching from run files

    Public tbMapunit As DataTable                   'Table with list of Map Units intersected by project
    Public dvMuCurr As DataView                     'View for table of Mapunits

    'Database Connections                           'Connection Object Holds Database Path
    Public cnALNCDatabase As OleDb.OleDbConnection  'Database connection for access
    ''' <summary>
    ''' Connections are only declared here and are Nothing until created and opened.
    ''' </summary>
    Public cnSSURGO As OleDb.OleDbConnection        'Database connection for SSURGO Tabular data
    Public cnALNCMaster As OleDb.OleDbConnection    'Database connection for Almanac Master Database
    Public cnALNC2011 As OleDb.OleDbConnection      'Database connection for ALNC2011 Database

    'Form Globals
    Public frmNewProjectForm As frmNewProject
    ''' <summary>
    ''' One shared reference per window type, Nothing until assigned.
    ''' </summary>
    Public frmOpenProjectForm As frmOpenProject
    Public frmDelProjForm As frmDelProj
    Public frmAboutForm As frmAbout
    Public frmSelSSURGOForm As frmSelSSURGO
    Public frmAccessTableForm As frmAccessTable
    Public frmWeatherForm As frmWeather
    Public frmWeatherEditForm As frmWeatherEdit
    Public frmWindEditForm As frmWindEdit
    Public frmTillEditForm As frmTillEdit
    Public frmCropEditForm As frmCropEdit
    Public frmRunEditForm As frmRunEdit
    Public frmPickListForm As frmPickList
    Public frmMgtEditForm As frmMGTEdit
    Public frmPickMgtOpForm As frmPickMgtOp
    Public frmRunALNCForm As frmRunALNC
    Public frmAlncOutputForm As frmAlncOutput
    Public frmLatLonForm As frmLatLon
    Public frmSoilImportForm As frmSoilImport
    Public frmBatchRunsForm As frmBatchRuns
    Public frmBatchFileForm As frmBatchFile
    Public frmNewBatchProjectForm As frmNewBatchProject
    Public frmTestForm As frmTest
End Module
End Namespace
