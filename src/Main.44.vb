' Shows exceptions to the user as modal message boxes with an exclamation icon, titled with the
' main form's title. Each nested class pairs an Exception field with a Main field. Its Sub only
' calls its Function, which passes the exception's Message, the Exclamation style and the form's
' Text to MsgBox and returns the button pressed. The private Main helpers all go through
' ShowThreadExceptionDialog, which builds an ExceptionReport, fills both fields and shows it.
' Helpers that have only a string first wrap it in a new Exception. Nothing here catches a failure
' of the display itself, so an unset field reaches the caller as NullReferenceException.
Imports System.Management
Imports Microsoft.Win32
Imports System.Net.NetworkInformation
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Partial Friend NotInheritable Class ExceptionReport
        ''' <summary>
        ''' Holds the exception whose Message is shown and the form whose title becomes the dialog
        ''' caption. Both must be set before ShowReport or ShowMessageBox runs, or the call throws
        ''' NullReferenceException.
        ''' </summary>
        Public ReportedException As Exception
        Public OwnerForm As Main
        ''' <summary>
        ''' Copies only the exception from Source, never the form reference, so OwnerForm on the new
        ''' instance starts as Nothing and has to be assigned before showing. Passing Nothing leaves
        ''' both fields Nothing.
        ''' </summary>
        Public Sub New(ByVal Source As ExceptionReport)
            ' The Nothing check is what lets ShowThreadExceptionDialog pass Nothing as the source
            ' without failing. The fields are then assigned one by one afterwards.
            If Source IsNot Nothing Then
                ' Only the reference is copied, so the copy and the source share the same
                ' Exception object.
                Me.ReportedException = Source.ReportedException
            End If
        End Sub
        ''' <summary>
        ''' The MsgBoxResult is discarded here. A caller that needs to know how the box was closed
        ''' must call ShowMessageBox directly. With this style the box offers only an OK button.
        ''' </summary>
        Friend Sub ShowReport()
            Me.ShowMessageBox()
        End Sub


        Friend Function ShowMessageBox() As MsgBoxResult
            ' Both fields are read here and not earlier, so a missing assignment only shows up
            ' when the box is about to appear. For example, an exception whose Message is "Cannot
            ' access LOG file!" gives a box with that text under the form's current Text. MsgBox
            ' blocks until the user closes it.
            Return MsgBox(Me.ReportedException.Message, MsgBoxStyle.Exclamation, Me.OwnerForm.Text)
        End Function

    End Class
    ''' <summary>
    ''' Same contract as ExceptionReport: the copy constructor takes the exception but not the
    ''' form, so set ol before calling om or oo.
    ''' </summary>
    Friend NotInheritable Class ca
        Public ok As Exception
        Public ol As Main
        ''' <summary>
        ''' Like ExceptionReport, this copies only the exception reference. ol stays Nothing until
        ''' it is assigned, and oo reads it when the box is built.
        ''' </summary>
        Public Sub New(ByVal Source As ca)
            If Source IsNot Nothing Then
                Me.ok = Source.ok
            End If
        End Sub
        ''' <summary>
        ''' om drops the result of oo, in the same way ShowReport drops the result of
        ''' ShowMessageBox.
        ''' </summary>
        Friend Sub om()
            Me.oo()
        End Sub


        Friend Function oo() As MsgBoxResult
            Return MsgBox(Me.ok.Message, MsgBoxStyle.Exclamation, Me.ol.Text)
        End Function

    End Class
    ''' <summary>
    ''' Same contract as ExceptionReport: set oq after copying, before os or ot runs.
    ''' </summary>
    Friend NotInheritable Class cb
        Public op As Exception
        Public oq As Main
        Public Sub New(ByVal Source As cb)
            If Source IsNot Nothing Then
                Me.op = Source.op
            End If
        End Sub
        Friend Sub os()
            Me.ot()
        End Sub

        Friend Function ot() As MsgBoxResult
            Return MsgBox(Me.op.Message, MsgBoxStyle.Exclamation, Me.oq.Text)
        End Function

    End Class
    ''' <summary>
    ''' Same contract as ExceptionReport: set ov after copying, before showing.
    ''' </summary>
    Friend NotInheritable Class cc
        Public ou As Exception
        Public ov As Main
        Public Sub New(ByVal Source As cc)
            If Source IsNot Nothing Then
                Me.ou = Source.ou
            End If
        End Sub
        Friend Sub ow()
            Me.ox()
        End Sub

        Friend Function ox() As MsgBoxResult
            Return MsgBox(Me.ou.Message, MsgBoxStyle.Exclamation, Me.ov.Text)
        End Function

    End Class
    ''' <summary>
    ''' Same contract as ExceptionReport: set oz after copying, before showing.
    ''' </summary>
    Friend NotInheritable Class cd
        Public oy As Exception
        Public oz As Main
        Public Sub New(ByVal Source As cd)
            If Source IsNot Nothing Then
                Me.oy = Source.oy
            End If
        End Sub
        Friend Sub pa()
            Me.pb()
        End Sub


        Friend Function pb() As MsgBoxResult
            Return MsgBox(Me.oy.Message, MsgBoxStyle.Exclamation, Me.oz.Text)
        End Function

    End Class
    ''' <summary>
    ''' ce follows the same shape: pc holds the exception whose Message is shown, and pd is the form
    ''' whose Text becomes the caption. pd must be assigned after construction, because the copy
    ''' constructor never sets it.
    ''' </summary>
    Friend NotInheritable Class ce
        Public pc As Exception
        Public pd As Main
        Public Sub New(ByVal Source As ce)
            If Source IsNot Nothing Then
                Me.pc = Source.pc
            End If
        End Sub
        Friend Sub pe()
            Me.pf()
        End Sub


        ''' <summary>
        ''' pc and pd are both read at show time, so either one being Nothing throws here rather
        ''' than in the constructor.
        ''' </summary>
        Friend Function pf() As MsgBoxResult
            Return MsgBox(Me.pc.Message, MsgBoxStyle.Exclamation, Me.pd.Text)
        End Function

    End Class
    Friend NotInheritable Class cf
        Public pg As Exception
        Public ph As Main
        Public Sub New(ByVal Source As cf)
            If Source IsNot Nothing Then
                Me.pg = Source.pg
            End If
        End Sub
        Friend Sub pi()
            Me.pj()
        End Sub


        Friend Function pj() As MsgBoxResult
            Return MsgBox(Me.pg.Message, MsgBoxStyle.Exclamation, Me.ph.Text)
        End Function

    End Class
    Friend NotInheritable Class cg
        Public pk As Exception
        Public pl As Main
        Public Sub New(ByVal Source As cg)
            If Source IsNot Nothing Then
                Me.pk = Source.pk
            End If
        End Sub
        Friend Sub pm()
            Me.pn()
        End Sub


        Friend Function pn() As MsgBoxResult
            Return MsgBox(Me.pk.Message, MsgBoxStyle.Exclamation, Me.pl.Text)
        End Function

    End Class
    Friend NotInheritable Class ch
        Public po As Exception
        Public pp As Main
        Public Sub New(ByVal Source As ch)
            If Source IsNot Nothing Then
                Me.po = Source.po
            End If
        End Sub
        Friend Sub pq()
            Me.pr()
        End Sub


        Friend Function pr() As MsgBoxResult
            Return MsgBox(Me.po.Message, MsgBoxStyle.Exclamation, Me.pp.Text)
        End Function

    End Class
    Friend NotInheritable Class ci
        Public ps As Exception
        Public pt As Main
        Public Sub New(ByVal Source As ci)
            If Source IsNot Nothing Then
                Me.ps = Source.ps
            End If
        End Sub
        Friend Sub pu()
            Me.pv()
        End Sub


        Friend Function pv() As MsgBoxResult
            Return MsgBox(Me.ps.Message, MsgBoxStyle.Exclamation, Me.pt.Text)
        End Function

    End Class
    ''' <summary>
    ''' cj matches the classes above: pw is copied by the constructor, while px must be set by hand
    ''' before py or pz runs.
    ''' </summary>
    Friend NotInheritable Class cj
        Public pw As Exception
        Public px As Main
        Public Sub New(ByVal Source As cj)
            If Source IsNot Nothing Then
                Me.pw = Source.pw
            End If
        End Sub
        Friend Sub py()
            Me.pz()
        End Sub


        Friend Function pz() As MsgBoxResult
            Return MsgBox(Me.pw.Message, MsgBoxStyle.Exclamation, Me.px.Text)
        End Function

    End Class
    Friend NotInheritable Class ck
        Public qa As Exception
        Public qb As Main
        Public Sub New(ByVal Source As ck)
            If Source IsNot Nothing Then
                Me.qa = Source.qa
            End If
        End Sub
        Friend Sub qc()
            Me.qd()
        End Sub


        Friend Function qd() As MsgBoxResult
            Return MsgBox(Me.qa.Message, MsgBoxStyle.Exclamation, Me.qb.Text)
        End Function

    End Class
    Friend NotInheritable Class cl
        Public qe As Exception
        Public qf As Main
        Public Sub New(ByVal Source As cl)
            If Source IsNot Nothing Then
                Me.qe = Source.qe
            End If
        End Sub
        Friend Sub qg()
            Me.qh()
        End Sub


        Friend Function qh() As MsgBoxResult
            Return MsgBox(Me.qe.Message, MsgBoxStyle.Exclamation, Me.qf.Text)
        End Function

    End Class
    Friend NotInheritable Class cm
        Public qi As Exception
        Public qj As Main
        Public Sub New(ByVal Source As cm)
            If Source IsNot Nothing Then
                Me.qi = Source.qi
            End If
        End Sub
        Friend Sub qk()
            Me.ql()
        End Sub


        Friend Function ql() As MsgBoxResult
            Return MsgBox(Me.qi.Message, MsgBoxStyle.Exclamation, Me.qj.Text)
        End Function

    End Class
    Friend NotInheritable Class cn
        Public qm As Exception
        Public qn As Main
        Public Sub New(ByVal Source As cn)
            If Source IsNot Nothing Then
                Me.qm = Source.qm
            End If
        End Sub
        Friend Sub qo()
            Me.qp()
        End Sub


        Friend Function qp() As MsgBoxResult
            Return MsgBox(Me.qm.Message, MsgBoxStyle.Exclamation, Me.qn.Text)
        End Function

    End Class
    ''' <summary>
    ''' co copies qq from the source when the source is not Nothing. qr starts as Nothing and has to
    ''' be assigned before qs or qt.
    ''' </summary>
    Friend NotInheritable Class co
        Public qq As Exception
        Public qr As Main
        Public Sub New(ByVal Source As co)
            If Source IsNot Nothing Then
                Me.qq = Source.qq
            End If
        End Sub
        Friend Sub qs()
            Me.qt()
        End Sub


        Friend Function qt() As MsgBoxResult
            Return MsgBox(Me.qq.Message, MsgBoxStyle.Exclamation, Me.qr.Text)
        End Function

    End Class
    Friend NotInheritable Class cp
        Public qu As Exception
        Public qv As Main
        Public Sub New(ByVal Source As cp)
            If Source IsNot Nothing Then
                Me.qu = Source.qu
            End If
        End Sub
        Friend Sub qw()
            Me.qx()
        End Sub


        Friend Function qx() As MsgBoxResult
            Return MsgBox(Me.qu.Message, MsgBoxStyle.Exclamation, Me.qv.Text)
        End Function

    End Class
    Friend NotInheritable Class cq
        Public qy As Exception
        Public qz As Main
        Public Sub New(ByVal Source As cq)
            If Source IsNot Nothing Then
                Me.qy = Source.qy
            End If
        End Sub
        Friend Sub ra()
            Me.rb()
        End Sub


        Friend Function rb() As MsgBoxResult
            Return MsgBox(Me.qy.Message, MsgBoxStyle.Exclamation, Me.qz.Text)
        End Function

    End Class
    Friend NotInheritable Class cr
        Public rc As Exception
        Public rd As Main
        Public Sub New(ByVal Source As cr)
            If Source IsNot Nothing Then
                Me.rc = Source.rc
            End If
        End Sub
        Friend Sub re()
            Me.rf()
        End Sub


        Friend Function rf() As MsgBoxResult
            Return MsgBox(Me.rc.Message, MsgBoxStyle.Exclamation, Me.rd.Text)
        End Function

    End Class
    Friend NotInheritable Class cs
        Public rg As Exception
        Public rh As Main
        Public Sub New(ByVal Source As cs)
            If Source IsNot Nothing Then
                Me.rg = Source.rg
            End If
        End Sub
        Friend Sub ri()
            Me.rj()
        End Sub


        Friend Function rj() As MsgBoxResult
            Return MsgBox(Me.rg.Message, MsgBoxStyle.Exclamation, Me.rh.Text)
        End Function

    End Class
    ''' <summary>
    ''' Unlike the classes above, ct declares no constructor, so only the implicit parameterless one
    ''' exists. Both rk and rl start as Nothing and must be assigned before rm or rn runs.
    ''' </summary>
    Friend NotInheritable Class ct
        Public rk As Exception
        Public rl As Main
        Friend Sub rm()
            Me.rn()
        End Sub


        Friend Function rn() As MsgBoxResult
            Return MsgBox(Me.rk.Message, MsgBoxStyle.Exclamation, Me.rl.Text)
        End Function

    End Class
    ''' <summary>
    ''' cu also has only the implicit parameterless constructor. ro and rp have no copy path and are
    ''' both Nothing until set.
    ''' </summary>
    Friend NotInheritable Class cu
        Public ro As Exception
        Public rp As Main
        Friend Sub rq()
            Me.rr()
        End Sub


        Friend Function rr() As MsgBoxResult
            Return MsgBox(Me.ro.Message, MsgBoxStyle.Exclamation, Me.rp.Text)
        End Function

    End Class

    ''' <summary>
    ''' The program's error reporter: the message in a box titled like the main form, through
    ''' ExceptionReport.
    ''' Every caller runs it on a thread of its own.
    ''' </summary>
    Private Sub ShowThreadExceptionDialog(ByVal ex As Exception)
        ' Passing Nothing takes the constructor's empty branch, so neither field is set yet. Both
        ' assignments below must happen before ShowReport, because ShowMessageBox reads the
        ' Message and the form's Text.
        Dim Report As New ExceptionReport(Nothing)
        Report.ReportedException = ex
        Report.OwnerForm = Me
        ' This blocks until the box is closed, and the button result is discarded.
        Report.ShowReport()
    End Sub

    ''' <summary>
    ''' ErrorHandling and ErrorExceptionDisplay behave the same way. Each passes the exception
    ''' through unchanged, so its own Message is what the user sees.
    ''' </summary>
    Private Sub ErrorHandling(ByVal ex As Exception)
        ShowThreadExceptionDialog(ex)
    End Sub

    Private Sub ErrorExceptionDisplay(ByVal ex As Exception)
        ShowThreadExceptionDialog(ex)
    End Sub

    Private Sub msg(ByVal Message As String, ByVal Style As MsgBoxStyle)
        ' The text becomes the Message of a new Exception. It is therefore shown word for word,
        ' with the main form's title and the exclamation icon.
        ShowThreadExceptionDialog(New Exception(Message))
    End Sub

    ' The log text could not be written at exit.
    Private Sub ExceptionKillingTimer()
        ' The user sees the fixed text "Cannot access LOG file!" under Main's current title. No
        ' exception from the failed write is passed along.
        ShowThreadExceptionDialog(New Exception("Cannot access LOG file!"))
    End Sub

    ' The COM port settings could not be applied.
    Private Sub SaveErrorsfunc()
        ' A fixed message stands in for whatever went wrong. The specific cause is not shown to
        ' the user.
        ShowThreadExceptionDialog(New Exception("Not connected to instrument: the COM port settings are not valid."))
    End Sub

    ''' <summary>
    ''' These three delegate types take a Label and a Color, a Label and a String, or a single Byte.
    ''' Only the types are declared here, and no instances or targets are created.
    ''' </summary>
    Public Delegate Sub UpdateLabelColorDelegate(ByVal lbl1 As Label, ByVal F_Color As Color)
    Public Delegate Sub UpdateLabelTextDelegate(ByVal lbl As Label, ByVal text As String)
    Public Delegate Sub myDelegate(ByVal myData As Byte)

End Class
