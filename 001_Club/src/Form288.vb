Imports System.Drawing.Printing 'Permet l'ajout des bibliothèques pour l'impression des documents
Imports System.Data.SqlClient   'Permet l'ajout des bibliothèques pour la connexion a une base de données
Imports System.Text             'Permet l'ajout des bibliothèques pour le formatage des textes
Imports System.IO               'Permet l'ajout des bibliothèques pour la manipulation des fichiers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form288
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Through WithEvents, assigning a new control to one of these fields moves its Handles event
    ''' handlers to the new control.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42 As club.clubDataSet42
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet42TableAdapters.MokalfatTableAdapter

    Private numPage As Integer                              'Variable pour gérer l'impression sur plusieurs pages
    Dim m_streams As IList(Of Stream)                       'Variable pour l'impression avec le ReportViewer
    Private Pkey As DateTime
    Private myThread As System.Threading.Thread
    ''' <summary>
    ''' Field initializers run before the constructor body, so Doc, dt and ds exist before
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Private Doc As New PrintDocument                        'Nouveau document a imprimer
    Private dt As New DataTable
    Private ds As New DataSet
    Private Filtre As String

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so nothing may touch them
    ''' earlier.
    ''' </summary>
    Public Sub New()                                        'Ouverture du formulaire

        ' Cet appel est requis par le concepteur.
        InitializeComponent()                               'Initialisation du formulaire

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)        'Fermeture du formulaire
        ' The Finally makes sure the base form still releases its window handle and child controls
        ' even if disposing the component list throws.
        Try
            ' A False disposing means the call came from the finalizer, where other managed
            ' objects may already be finalized, so only the base class is told to clean up.
            ' components stays Nothing when no designer component needs disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
