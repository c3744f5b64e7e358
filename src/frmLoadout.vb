' Defines a Windows Forms dialog with an OK button and two group boxes, one for the left launcher
' and one for the right, each with a picture box and a set of text boxes. The constructor creates
' and lays out every control through InitializeComponent. Dispose frees the components container
' before handing cleanup to the base form. The controls are Friend fields, so other code in the
' same assembly can read or fill them directly.
Partial Public Class frmLoadout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs before anything else, so every control field below holds a real
    ''' control by the time any caller or event handler can use it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private frmMain As fclsALE39 = Me.Owner

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called explicitly, so managed components are
        ' released only then and not when the finalizer runs.
        If disposing Then
            ' The components container can be Nothing if the form holds no components that need
            ' tracking, so it is checked before disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call comes last so the form's own cleanup runs after its tracked components are
        ' gone.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the controls are declared WithEvents, a handler anywhere in this partial class can
    ''' attach to their events with a Handles clause.
    ''' </summary>
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents gbLeftLauncher As System.Windows.Forms.GroupBox
    Friend WithEvents gbRightLauncher As System.Windows.Forms.GroupBox
    Friend WithEvents pbLeftLauncher As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The left-side boxes use the prefix tbL and the right-side boxes use tbR, and their names are
    ''' declared out of numeric order, so code that works through them must name each box directly.
    ''' </summary>
    Friend WithEvents tbL101 As System.Windows.Forms.TextBox
    Friend WithEvents tbL102 As System.Windows.Forms.TextBox
    Friend WithEvents tbL103 As System.Windows.Forms.TextBox
    Friend WithEvents tbL104 As System.Windows.Forms.TextBox
    Friend WithEvents tbL105 As System.Windows.Forms.TextBox
    Friend WithEvents tbL106 As System.Windows.Forms.TextBox
    Friend WithEvents tbL107 As System.Windows.Forms.TextBox
    Friend WithEvents tbL108 As System.Windows.Forms.TextBox
    Friend WithEvents tbL109 As System.Windows.Forms.TextBox
    Friend WithEvents tbL1010 As System.Windows.Forms.TextBox
    Friend WithEvents tbR1010 As System.Windows.Forms.TextBox
    Friend WithEvents tbR109 As System.Windows.Forms.TextBox
    Friend WithEvents tbR108 As System.Windows.Forms.TextBox
    Friend WithEvents tbR107 As System.Windows.Forms.TextBox
    Friend WithEvents tbR106 As System.Windows.Forms.TextBox
    Friend WithEvents tbR105 As System.Windows.Forms.TextBox
    Friend WithEvents tbR104 As System.Windows.Forms.TextBox
    Friend WithEvents tbR103 As System.Windows.Forms.TextBox
    Friend WithEvents tbR102 As System.Windows.Forms.TextBox
    Friend WithEvents tbR101 As System.Windows.Forms.TextBox
    Friend WithEvents pbRightLauncher As System.Windows.Forms.PictureBox
    Friend WithEvents tbL201 As System.Windows.Forms.TextBox
    Friend WithEvents tbL202 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2010 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2010 As System.Windows.Forms.TextBox
    Friend WithEvents tbR209 As System.Windows.Forms.TextBox
    Friend WithEvents tbL209 As System.Windows.Forms.TextBox
    Friend WithEvents tbR208 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2018 As System.Windows.Forms.TextBox
    Friend WithEvents tbL208 As System.Windows.Forms.TextBox
    Friend WithEvents tbR207 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2011 As System.Windows.Forms.TextBox
    Friend WithEvents tbL207 As System.Windows.Forms.TextBox
    Friend WithEvents tbR206 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2017 As System.Windows.Forms.TextBox
    Friend WithEvents tbL206 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2013 As System.Windows.Forms.TextBox
    Friend WithEvents tbR205 As System.Windows.Forms.TextBox
    Friend WithEvents tbL205 As System.Windows.Forms.TextBox
    Friend WithEvents tbR204 As System.Windows.Forms.TextBox
    Friend WithEvents tbL204 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2019 As System.Windows.Forms.TextBox
    Friend WithEvents tbR203 As System.Windows.Forms.TextBox
    Friend WithEvents tbL203 As System.Windows.Forms.TextBox
    Friend WithEvents tbR202 As System.Windows.Forms.TextBox
    Friend WithEvents tbR201 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2016 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2011 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2020 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2020 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2015 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2012 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2014 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2016 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2013 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2012 As System.Windows.Forms.TextBox
    Friend WithEvents tbL2014 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2015 As System.Windows.Forms.TextBox
    Friend WithEvents tbR2019 As System.Windows.Forms.TextBox

End Class
