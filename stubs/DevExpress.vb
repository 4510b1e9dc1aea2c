' Stand-in for the DevExpress XtraEditors controls, which can't be had here: only the members
' that Form1 uses, each handed on to Windows Forms. Skins are not painted; their names are kept.
Namespace DevExpress.XtraEditors

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions

        Public Sub ApplyTo(target As Control)
            If Options.UseFont Then target.Font = Font
            If Options.UseBackColor Then target.BackColor = BackColor
            If Options.UseForeColor Then target.ForeColor = ForeColor
        End Sub
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

        ' A button that can't be selected leaves the keyboard focus where it was when clicked.
        Public Property AllowFocus As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox
        Public Event EditValueChanged As EventHandler

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemTextEdit

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        ''' <summary>
        ''' EditValue always reads back as the text string in this stub, so a number that is set
        ''' comes back as a string, unlike DevExpress, which keeps the object that was set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Properties.RaiseMouseUp(Me, e)
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Implements ISupportInitialize
        Private ReadOnly owner As TextEdit
        Public Event MouseUp As MouseEventHandler
        Public Property AllowFocused As Boolean
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject

        Friend Sub New(owner As TextEdit)
            Me.owner = owner
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The settings reach the edit once the designer has set them all.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Later changes to ReadOnly or Appearance never reach the edit in this stub, and
            ' AllowFocused and AppearanceDisabled are never applied, unlike DevExpress, which
            ' applies such settings as they change.
            owner.ReadOnly = [ReadOnly]
            Appearance.ApplyTo(owner)
        End Sub

        Friend Sub RaiseMouseUp(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseUp(sender, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
