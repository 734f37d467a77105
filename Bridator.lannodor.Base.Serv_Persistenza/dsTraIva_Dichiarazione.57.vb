' Exposes columns of the table held by the row's dtIVA_088 member as String properties on the
' nested row class _IVA_088Row of the dsTraIva_Dichiarazione data set. Every getter hands the
' current cell value and its column name to the inherited GetFieldString, and every setter hands
' the current cell value, the new value and the column name to the inherited SetField, so all
' conversion and storage rules live in those two helpers. Items 02 to 07 each have Cod, Dex, Yes
' and No properties, and item 08 has Cod and Dex. The properties share only the row itself and
' need no call order. Option Strict Off lets implicit narrowing conversions and late binding
' compile here, so a helper whose signature changes may still build and fail only at run time.
Option Strict Off
Option Explicit On

#Region " Imports "

Imports System

Imports Bridator.Framework.Base.Serv_DefBase
#End Region


Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' The property name, its column and that column's name all carry the same item number and
        ''' suffix, so ChkLst_Altro02Cod always maps to ChkLst_Altro02CodColumn and to no other
        ''' cell.
        ''' </summary>
        Public Property ChkLst_Altro02Cod() As String
            Get
                ' The cell is read through the row's indexer with the column object, and the name
                ' passed alongside comes from that same column object, so the value and the name
                ' cannot refer to different columns.
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro02CodColumn), Me.dtIVA_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value is passed first and the new value second. The setter
                ' hands Value on without any conversion or check of bridator own, so an empty
                ' string or Nothing reaches SetField exactly as the caller gave it.
                SetField(Me(Me.dtIVA_088.ChkLst_Altro02CodColumn), Value, Me.dtIVA_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 02 Dex property follows the same read and write path as Cod, against its own
        ''' column.
        ''' </summary>
        Public Property ChkLst_Altro02Dex() As String
            Get
                ' What an empty or unset cell yields here is decided by GetFieldString, not by
                ' this getter.
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro02DexColumn), Me.dtIVA_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No length or content check is made before SetField, so any limit on this column
                ' is enforced only by that helper or by the table.
                SetField(Me(Me.dtIVA_088.ChkLst_Altro02DexColumn), Value, Me.dtIVA_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 02 Yes and No columns are separate cells, so setting Yes leaves No as it was
        ''' and the row can hold both at once.
        ''' </summary>
        Public Property ChkLst_Altro02Yes() As String
            Get
                ' The value comes back as whatever string the stored cell holds, so a caller that
                ' treats Yes as a flag must compare the text itself.
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro02YesColumn), Me.dtIVA_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Yes never touches the No column of item 02; any pairing of the two is
                ' left to the caller.
                SetField(Me(Me.dtIVA_088.ChkLst_Altro02YesColumn), Value, Me.dtIVA_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 02 No property reads and writes only its own column.
        ''' </summary>
        Public Property ChkLst_Altro02No() As String
            Get
                ' The getter reads the cell on every call, so it reflects the latest SetField
                ' through this row.
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro02NoColumn), Me.dtIVA_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The previous cell value is read just before it is handed to SetField, so the
                ' helper sees the value current at the moment of the write.
                SetField(Me(Me.dtIVA_088.ChkLst_Altro02NoColumn), Value, Me.dtIVA_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Item 03 repeats the item 02 layout, with bridator own four columns in the same table.
        ''' </summary>
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro03CodColumn), Me.dtIVA_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro03CodColumn), Value, Me.dtIVA_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 03 Dex property uses the shared getter and setter path on its own column.
        ''' </summary>
        Public Property ChkLst_Altro03Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro03DexColumn), Me.dtIVA_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro03DexColumn), Value, Me.dtIVA_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 03 Yes property uses the same independent Yes cell pattern as item 02.
        ''' </summary>
        Public Property ChkLst_Altro03Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro03YesColumn), Me.dtIVA_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro03YesColumn), Value, Me.dtIVA_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 03 No property reads and writes only the item 03 No column.
        ''' </summary>
        Public Property ChkLst_Altro03No() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro03NoColumn), Me.dtIVA_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro03NoColumn), Value, Me.dtIVA_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Item 04 follows the same Cod, Dex, Yes, No pattern. Each property touches only bridator
        ''' own column, so updating one item never changes another.
        ''' </summary>
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro04CodColumn), Me.dtIVA_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro04CodColumn), Value, Me.dtIVA_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 04 Dex property follows the pattern of the item 04 Cod property above.
        ''' </summary>
        Public Property ChkLst_Altro04Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro04DexColumn), Me.dtIVA_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro04DexColumn), Value, Me.dtIVA_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 04 Yes property is stored apart from item 04 No.
        ''' </summary>
        Public Property ChkLst_Altro04Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro04YesColumn), Me.dtIVA_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro04YesColumn), Value, Me.dtIVA_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 04 No property reads and writes only its own column.
        ''' </summary>
        Public Property ChkLst_Altro04No() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro04NoColumn), Me.dtIVA_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro04NoColumn), Value, Me.dtIVA_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Item 05 repeats the Cod, Dex, Yes, No layout. For example, ChkLst_Altro05Cod resolves to
        ''' ChkLst_Altro05CodColumn for both the cell and the name.
        ''' </summary>
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro05CodColumn), Me.dtIVA_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro05CodColumn), Value, Me.dtIVA_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 05 Dex property uses the same getter and setter path against its own column.
        ''' </summary>
        Public Property ChkLst_Altro05Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro05DexColumn), Me.dtIVA_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro05DexColumn), Value, Me.dtIVA_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 05 Yes property is held apart from item 05 No, as with the earlier items.
        ''' </summary>
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro05YesColumn), Me.dtIVA_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro05YesColumn), Value, Me.dtIVA_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 05 No property reads and writes only its own column.
        ''' </summary>
        Public Property ChkLst_Altro05No() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro05NoColumn), Me.dtIVA_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro05NoColumn), Value, Me.dtIVA_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Item 06 uses the same layout. Bridator Yes and No columns are likewise independent of
        ''' each other.
        ''' </summary>
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro06CodColumn), Me.dtIVA_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro06CodColumn), Value, Me.dtIVA_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 06 Dex property reads and writes the item 06 Dex column through the shared
        ''' helpers.
        ''' </summary>
        Public Property ChkLst_Altro06Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro06DexColumn), Me.dtIVA_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro06DexColumn), Value, Me.dtIVA_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 06 Yes property passes the new value to SetField unchanged, like every setter
        ''' here.
        ''' </summary>
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro06YesColumn), Me.dtIVA_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro06YesColumn), Value, Me.dtIVA_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 06 No property reads and writes only its own column.
        ''' </summary>
        Public Property ChkLst_Altro06No() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro06NoColumn), Me.dtIVA_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro06NoColumn), Value, Me.dtIVA_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Item 07 repeats the four-column layout. A property copied for a new item must have its
        ''' column reference changed in all four places, getter and setter alike, or it will read
        ''' one column and write another.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro07CodColumn), Me.dtIVA_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro07CodColumn), Value, Me.dtIVA_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 07 Dex property goes through the same GetFieldString and SetField pair.
        ''' </summary>
        Public Property ChkLst_Altro07Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro07DexColumn), Me.dtIVA_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro07DexColumn), Value, Me.dtIVA_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 07 Yes property keeps its value apart from item 07 No.
        ''' </summary>
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro07YesColumn), Me.dtIVA_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro07YesColumn), Value, Me.dtIVA_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 07 No property reads and writes only its own column.
        ''' </summary>
        Public Property ChkLst_Altro07No() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro07NoColumn), Me.dtIVA_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro07NoColumn), Value, Me.dtIVA_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 08 Cod property uses the same helpers as every item before it.
        ''' </summary>
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08CodColumn), Me.dtIVA_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_Altro08CodColumn), Value, Me.dtIVA_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The item 08 Dex property is read and written like the Dex properties of items 02 to 07.
        ''' </summary>
        Public Property ChkLst_Altro08Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08DexColumn), Me.dtIVA_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same column object supplies the cell and the name, so the write lands on the
                ' item 08 Dex cell and on no other.
                SetField(Me(Me.dtIVA_088.ChkLst_Altro08DexColumn), Value, Me.dtIVA_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
