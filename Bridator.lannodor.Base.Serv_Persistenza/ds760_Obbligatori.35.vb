Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System

Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
   Inherits DataSetBase
 

   Partial Public Class _760_027Row
       Inherits DataRowBase

       ''' <summary>
       ''' Read/write amount. The getter always passes False as the sign flag, so AccEcc_P and
       ''' AccEcc_P(False) return the same value. Every Long amount in this row follows the same
       ''' pattern.
       ''' </summary>
       Public Property AccEcc_P() As Long
           Get
               ' GetFieldlong receives the cell value read through the row indexer, then the
               ' column name taken from the same column object, then the sign flag.
               Return Me.GetFieldlong(Me(Me.dt760_027.AccEcc_PColumn), dt760_027.AccEcc_PColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               ' Writes carry no sign flag; the flag exists only on the read side. A Long
               ' assigned here goes to SetField together with the current cell value and the
               ' column name.
               SetField(Me(Me.dt760_027.AccEcc_PColumn), value, dt760_027.AccEcc_PColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' Read-only overload that hands the caller's sign flag to GetFieldlong unchanged. VB tells
       ''' the two properties apart by their argument count, so an assignment can only use the
       ''' parameterless form.
       ''' </summary>
       Public ReadOnly Property AccEcc_P(ByVal bolNegative As Boolean) As Long
           Get
               ' Only the column differs from the AccEcc_P overload above. With bolNegative set to
               ' False it makes the same call as the parameterless getter, so it returns the same
               ' value for the same cell.
               Return Me.GetFieldlong(Me(Me.dt760_027.AccEcc_PColumn), dt760_027.AccEcc_PColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' IresDeb_P and IresCre_P are two Long amounts held in separate columns. Each is read and
       ''' written on its own, and nothing in this row keeps the two in step.
       ''' </summary>
       Public Property IresDeb_P() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.IresDeb_PColumn), dt760_027.IresDeb_PColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               ' With Option Strict Off, a Double assigned here is converted to Long before
               ' SetField runs. Halves round to the nearest even number, so 2.5 is stored as 2 and
               ' 3.5 as 4.
               SetField(Me(Me.dt760_027.IresDeb_PColumn), value, dt760_027.IresDeb_PColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' With Option Strict Off, a number given as the argument is converted to Boolean.
       ''' IresDeb_P(0) passes False and matches the parameterless getter, while IresDeb_P(1) or
       ''' IresDeb_P(-1) passes True.
       ''' </summary>
       Public ReadOnly Property IresDeb_P(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.IresDeb_PColumn), dt760_027.IresDeb_PColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' The setter and both getters of IresCre_P all reach the cell through
       ''' dt760_027.IresCre_PColumn. Pointing one of them at another column would let a write land
       ''' where the reads do not look.
       ''' </summary>
       Public Property IresCre_P() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.IresCre_PColumn), dt760_027.IresCre_PColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.IresCre_PColumn), value, dt760_027.IresCre_PColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property IresCre_P(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.IresCre_PColumn), dt760_027.IresCre_PColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' CI_RedE, CI_RedF, CI_RedG, CI_RedD and CI_RedC repeat the amount pattern column for
       ''' column. They are declared out of letter order, which makes no difference to how they
       ''' behave.
       ''' </summary>
       Public Property CI_RedE() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedEColumn), dt760_027.CI_RedEColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.CI_RedEColumn), value, dt760_027.CI_RedEColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' The flag goes through as given, so CI_RedE(True) and CI_RedE(False) differ only in what
       ''' GetFieldlong does with its third argument.
       ''' </summary>
       Public ReadOnly Property CI_RedE(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedEColumn), dt760_027.CI_RedEColumn.ColumnName, bolNegative)
           End Get
       End Property

       Public Property CI_RedF() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedFColumn), dt760_027.CI_RedFColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               ' A write here changes only the CI_RedF cell. For example, setting CI_RedF to 500
               ' leaves CI_RedG and the other CI_Red amounts at whatever they held before.
               SetField(Me(Me.dt760_027.CI_RedFColumn), value, dt760_027.CI_RedFColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property CI_RedF(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedFColumn), dt760_027.CI_RedFColumn.ColumnName, bolNegative)
           End Get
       End Property

       Public Property CI_RedG() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedGColumn), dt760_027.CI_RedGColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.CI_RedGColumn), value, dt760_027.CI_RedGColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property CI_RedG(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedGColumn), dt760_027.CI_RedGColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' CI_RedD follows the same column-to-property binding. Its getter and setter both name
       ''' CI_RedDColumn, which keeps reads and writes on one cell.
       ''' </summary>
       Public Property CI_RedD() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedDColumn), dt760_027.CI_RedDColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.CI_RedDColumn), value, dt760_027.CI_RedDColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property CI_RedD(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedDColumn), dt760_027.CI_RedDColumn.ColumnName, bolNegative)
           End Get
       End Property

       Public Property CI_RedC() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedCColumn), dt760_027.CI_RedCColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.CI_RedCColumn), value, dt760_027.CI_RedCColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property CI_RedC(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedCColumn), dt760_027.CI_RedCColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' Filler01 is typed and accessed exactly like the amounts. It accepts any Long, and a
       ''' sign-flag overload goes with it.
       ''' </summary>
       Public Property Filler01() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.Filler01Column), dt760_027.Filler01Column.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.Filler01Column), value, dt760_027.Filler01Column.ColumnName)
           End Set
       End Property

       Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.Filler01Column), dt760_027.Filler01Column.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' N29DaRU and N29DaRS are another pair of Long amounts in separate columns, handled the
       ''' same way as the other amounts.
       ''' </summary>
       Public Property N29DaRU() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRUColumn), dt760_027.N29DaRUColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.N29DaRUColumn), value, dt760_027.N29DaRUColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property N29DaRU(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRUColumn), dt760_027.N29DaRUColumn.ColumnName, bolNegative)
           End Get
       End Property

       Public Property N29DaRS() As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRSColumn), dt760_027.N29DaRSColumn.ColumnName, False)
           End Get
           Set(ByVal value As Long)
               SetField(Me(Me.dt760_027.N29DaRSColumn), value, dt760_027.N29DaRSColumn.ColumnName)
           End Set
       End Property

       Public ReadOnly Property N29DaRS(ByVal bolNegative As Boolean) As Long
           Get
               Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRSColumn), dt760_027.N29DaRSColumn.ColumnName, bolNegative)
           End Get
       End Property

       ''' <summary>
       ''' Counter stored as Short, so it holds values from -32768 to 32767. Unlike the amounts it
       ''' has no sign-flag overload and is read through GetFieldShort.
       ''' </summary>
       Public Property NumModZES() As Short
           Get
               Return Me.GetFieldShort(Me(Me.dt760_027.NumModZESColumn), dt760_027.NumModZESColumn.ColumnName)
           End Get
           Set(ByVal value As Short)
               ' With Option Strict Off, assigning a Long or Integer such as 40000 first converts
               ' it to Short. That conversion throws OverflowException, so SetField is not reached
               ' and the cell keeps its previous value.
               SetField(Me(Me.dt760_027.NumModZESColumn), value, dt760_027.NumModZESColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' This system field is read through GetFieldString and has no sign-flag overload.
       ''' </summary>
       Public Property Sys_NumArc() As String
           Get
               ' GetFieldString receives only the cell value and the column name. Like
               ' GetFieldShort and GetFieldInt, it gets no third argument.
               Return Me.GetFieldString(Me(Me.dt760_027.Sys_NumArcColumn), dt760_027.Sys_NumArcColumn.ColumnName)
           End Get
           Set(ByVal value As String)
               ' With Option Strict Off, a number assigned here is turned into text before
               ' SetField runs; for example, 42 is passed as "42".
               SetField(Me(Me.dt760_027.Sys_NumArcColumn), value, dt760_027.Sys_NumArcColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' The two Int32 system fields are read through GetFieldInt, take no sign flag, and have no
       ''' read-only overload.
       ''' </summary>
       Public Property Sys_Identity() As Int32
           Get
               ' Int32 is the same type as VB's Integer, so these fields hold values from
               ' -2147483648 to 2147483647.
               Return Me.GetFieldInt(Me(Me.dt760_027.Sys_IdentityColumn), dt760_027.Sys_IdentityColumn.ColumnName)
           End Get
           Set(ByVal value As Int32)
               ' Assigning a Long such as 3000000000 converts it to Int32 and throws
               ' OverflowException before SetField is called, leaving the cell unchanged.
               SetField(Me(Me.dt760_027.Sys_IdentityColumn), value, dt760_027.Sys_IdentityColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' Sys_NumDic reads and writes through Sys_NumDicColumn only, so changing it has no effect
       ''' on Sys_Identity.
       ''' </summary>
       Public Property Sys_NumDic() As Int32
           Get
               Return Me.GetFieldInt(Me(Me.dt760_027.Sys_NumDicColumn), dt760_027.Sys_NumDicColumn.ColumnName)
           End Get
           Set(ByVal value As Int32)
               ' SetField gets its arguments in the same order for every type in this row: current
               ' cell value, new value, column name. Only the static type of the value differs
               ' between Long, Short, String and Int32 fields.
               SetField(Me(Me.dt760_027.Sys_NumDicColumn), value, dt760_027.Sys_NumDicColumn.ColumnName)
           End Set
       End Property
   End Class
End Class
