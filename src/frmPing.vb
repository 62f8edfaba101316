Imports Microsoft.VisualBasic
Imports System
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.Net.Security
Imports System.Drawing.Printing

Partial Public Class frmPing
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers can write to the
    ''' text boxes directly. Any blocking work inside a handler, such as a synchronous ping, freezes
    ''' the form until it returns.
    ''' </summary>
    Friend WithEvents Evttmr As System.Windows.Forms.Timer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses. Assigning a new
    ''' control to one of these fields moves those handlers to the new instance, and setting a field
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents GetScreenShot As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' TextBox91 through TextBox189 are 99 boxes declared one by one rather than as an array. Code
    ''' that uses them must name each field. Renaming or removing one breaks every Handles clause
    ''' and reference that uses that name.
    ''' </summary>
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents TextBox113 As TextBox
    Friend WithEvents TextBox114 As TextBox
    Friend WithEvents TextBox115 As TextBox
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox118 As TextBox
    Friend WithEvents TextBox119 As TextBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox121 As TextBox
    Friend WithEvents TextBox122 As TextBox
    Friend WithEvents TextBox123 As TextBox
    Friend WithEvents TextBox124 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox126 As TextBox
    Friend WithEvents TextBox127 As TextBox
    Friend WithEvents TextBox128 As TextBox
    Friend WithEvents TextBox129 As TextBox
    Friend WithEvents TextBox130 As TextBox
    Friend WithEvents TextBox131 As TextBox
    Friend WithEvents TextBox132 As TextBox
    Friend WithEvents TextBox133 As TextBox
    Friend WithEvents TextBox134 As TextBox
    Friend WithEvents TextBox135 As TextBox
    Friend WithEvents TextBox136 As TextBox
    Friend WithEvents TextBox137 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox141 As TextBox
    Friend WithEvents TextBox142 As TextBox
    Friend WithEvents TextBox143 As TextBox
    Friend WithEvents TextBox144 As TextBox
    Friend WithEvents TextBox145 As TextBox
    Friend WithEvents TextBox146 As TextBox
    Friend WithEvents TextBox147 As TextBox
    Friend WithEvents TextBox148 As TextBox
    Friend WithEvents TextBox149 As TextBox
    Friend WithEvents TextBox150 As TextBox
    Friend WithEvents TextBox151 As TextBox
    Friend WithEvents TextBox152 As TextBox
    Friend WithEvents TextBox153 As TextBox
    Friend WithEvents TextBox154 As TextBox
    Friend WithEvents TextBox155 As TextBox
    Friend WithEvents TextBox156 As TextBox
    Friend WithEvents TextBox157 As TextBox
    Friend WithEvents TextBox158 As TextBox
    Friend WithEvents TextBox159 As TextBox
    Friend WithEvents TextBox160 As TextBox
    Friend WithEvents TextBox161 As TextBox
    Friend WithEvents TextBox162 As TextBox
    Friend WithEvents TextBox163 As TextBox
    Friend WithEvents TextBox164 As TextBox
    Friend WithEvents TextBox165 As TextBox
    Friend WithEvents TextBox166 As TextBox
    Friend WithEvents TextBox167 As TextBox
    Friend WithEvents TextBox168 As TextBox
    Friend WithEvents TextBox169 As TextBox
    Friend WithEvents TextBox170 As TextBox
    Friend WithEvents TextBox171 As TextBox
    Friend WithEvents TextBox172 As TextBox
    Friend WithEvents TextBox173 As TextBox
    Friend WithEvents TextBox174 As TextBox
    Friend WithEvents TextBox175 As TextBox
    Friend WithEvents TextBox176 As TextBox
    Friend WithEvents TextBox177 As TextBox
    Friend WithEvents TextBox178 As TextBox
    Friend WithEvents TextBox179 As TextBox
    Friend WithEvents TextBox180 As TextBox
    Friend WithEvents TextBox181 As TextBox
    Friend WithEvents TextBox182 As TextBox
    Friend WithEvents TextBox183 As TextBox
    Friend WithEvents TextBox184 As TextBox
    Friend WithEvents TextBox185 As TextBox
    Friend WithEvents TextBox186 As TextBox
    Friend WithEvents TextBox187 As TextBox
    Friend WithEvents TextBox188 As TextBox
    Friend WithEvents TextBox189 As TextBox
End Class
