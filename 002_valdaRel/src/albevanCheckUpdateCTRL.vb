Imports BibCommons

''' <summary>
''' User control whose title, description, RightToLeft and ForeColor are kept on AlbevanMenuItem1,
''' not in fields of its own.
''' </summary>
Public Class albevanCheckUpdateCTRL
#Region "Fields"
    Private Const mClassName As String = "CHK UP CTRL"
    ''' <summary>
    ''' Product Name 
    ''' </summary>
    ''' <remarks></remarks>
    Private p_product_Name As String
    ''' <summary>
    ''' Product ID
    ''' </summary>
    ''' <remarks></remarks>
    Private p_productID As albevanCommons.ALBEVAN_PRODUCTS
#End Region

#Region "Properties"

    Public Property productID() As Global.BibCommons.albevanCommons.ALBEVAN_PRODUCTS
        Get
            Return p_productID
        End Get
        Set(ByVal value As Global.BibCommons.albevanCommons.ALBEVAN_PRODUCTS)
            p_productID = value
        End Set
    End Property


    ''' <summary>
    ''' Control Title 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property title() As String
        Get
            ' The text is not stored here, so reading or writing it fails while AlbevanMenuItem1
            ' is Nothing.
            Return AlbevanMenuItem1.Text
        End Get
        Set(ByVal value As String)
            AlbevanMenuItem1.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Description de la forme de mise à joru de live update
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property description() As String
        Get
            Return AlbevanMenuItem1.Comment
        End Get
        Set(ByVal value As String)
            AlbevanMenuItem1.Comment = value
        End Set
    End Property
    ''' <summary>
    ''' RightToLeft Proprtie 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shadows Property RightToLeft() As System.Windows.Forms.RightToLeft
        Get
            ' Shadows, not Overrides: code that reaches the control through a Control or
            ' UserControl reference gets the base property, not the menu item's.
            Return AlbevanMenuItem1.RightToLeft
        End Get
        Set(ByVal value As System.Windows.Forms.RightToLeft)
            AlbevanMenuItem1.RightToLeft = value
        End Set
    End Property
    ''' <summary>
    ''' Forecolor Propertie
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shadows Property ForeColor() As System.Drawing.Color
        Get
            ' The Shadows rule described for RightToLeft applies to ForeColor as well.
            Return AlbevanMenuItem1.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            AlbevanMenuItem1.ForeColor = value
        End Set
    End Property
    ''' <summary>
    ''' Nom du produit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property product_Name() As String
        Get
            Return p_product_Name
        End Get
        Set(ByVal value As String)
            p_product_Name = value
        End Set
    End Property
#End Region

End Class
