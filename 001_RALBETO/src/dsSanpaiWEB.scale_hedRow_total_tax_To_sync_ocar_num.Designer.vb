Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class scale_hedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_taxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_tax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_m3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_m3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_m3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_m3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_t() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_tColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_t' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_kg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_kgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_kg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_kgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property end_flag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.end_flagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'end_flag' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.end_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_amount_shiire() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_amount_shiireColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_amount_shiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_amount_shiireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_tax_shiire() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_tax_shiireColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_tax_shiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_tax_shiireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nyukin_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.nyukin_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'nyukin_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.nyukin_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_nyukin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_nyukinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_nyukin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_nyukinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_shiharai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_shiharaiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_shiharai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_shiharaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_nyukin_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_nyukin_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_nyukin_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_nyukin_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_shiharai_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_shiharai_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_shiharai_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_shiharai_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sale_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sale_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sale_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sale_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dt_create() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.dt_createColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'dt_create' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.dt_createColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_create() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_createColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_create' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_createColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sele_section() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sele_sectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sele_section' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sele_sectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scale_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.scale_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'scale_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.scale_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScalePlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.ScalePlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'ScalePlus' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.ScalePlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.FirstWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'FirstWeight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.FirstWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carry_kbn() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.carry_kbnColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'carry_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.carry_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bit_tot() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.bit_totColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'bit_tot' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.bit_totColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_kumakey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_kumakeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_kumakey' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_kumakeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_kumacar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_kumacarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_kumacar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_kumacarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_kuk_key() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_kuk_keyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_kuk_key' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_kuk_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_kuk_car() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_kuk_carColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_kuk_car' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_kuk_carColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_kuk_over() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_kuk_overColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_kuk_over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_kuk_overColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_regist() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_registColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_regist' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_registColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_input() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_inputColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_input' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_inputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_accept() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_acceptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_accept' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_acceptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_load() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_loadColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_load' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_loadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_crush() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_crushColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_crush' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_crushColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_fire() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_fireColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_fire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_fireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_carry() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.y_carryColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'y_carry' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.y_carryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b_she() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.b_sheColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'b_she' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.b_sheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_scale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.c_scaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'c_scale' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.c_scaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_ocar_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_ocar_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_ocar_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_ocar_numColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
