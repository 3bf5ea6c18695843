<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.ButtonFinished = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelToStart1 = New System.Windows.Forms.Label
        Me.ButtonGuide = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.FinishedTip = New System.Windows.Forms.Label
        Me.CancelTip = New System.Windows.Forms.Label
        Me.ResetTip = New System.Windows.Forms.Label
        Me.NumericUpDown111 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown112 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown113 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown114 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown116 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown115 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown119 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown118 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown117 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown101 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown129 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown128 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown127 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown126 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown125 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown124 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown123 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown122 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown121 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown102 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown103 = New System.Windows.Forms.DomainUpDown
        Me.LabelToStart2 = New System.Windows.Forms.Label
        Me.NumericUpDown104 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown106 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown105 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown109 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown108 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown107 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown139 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown138 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown137 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown136 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown135 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown134 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown133 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown132 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown131 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown149 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown148 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown147 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown146 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown145 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown144 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown143 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown142 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown141 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown169 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown168 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown167 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown166 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown165 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown164 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown163 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown162 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown161 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown159 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown158 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown157 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown156 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown155 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown154 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown153 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown152 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown151 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown199 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown198 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown197 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown196 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown195 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown194 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown193 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown192 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown191 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown189 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown188 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown187 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown186 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown185 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown184 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown183 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown182 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown181 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown179 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown178 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown177 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown176 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown175 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown174 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown173 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown172 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown171 = New System.Windows.Forms.DomainUpDown
        Me.LabelToStart4 = New System.Windows.Forms.Label
        Me.LabelToStart3 = New System.Windows.Forms.Label
        Me.LabelToStart8 = New System.Windows.Forms.Label
        Me.LabelToStart7 = New System.Windows.Forms.Label
        Me.LabelToStart6 = New System.Windows.Forms.Label
        Me.LabelToStart5 = New System.Windows.Forms.Label
        Me.LabelToStart9 = New System.Windows.Forms.Label
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Question1HelpPanel = New System.Windows.Forms.Panel
        Me.Question1Close = New System.Windows.Forms.Label
        Me.Question1Help = New System.Windows.Forms.Label
        Me.Question2Close = New System.Windows.Forms.Label
        Me.Question2Help = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Question2HelpPanel = New System.Windows.Forms.Panel
        Me.ArrowUp191 = New System.Windows.Forms.Label
        Me.Arrow199 = New System.Windows.Forms.Label
        Me.Arrow198 = New System.Windows.Forms.Label
        Me.Arrow197 = New System.Windows.Forms.Label
        Me.Arrow196 = New System.Windows.Forms.Label
        Me.Arrow195 = New System.Windows.Forms.Label
        Me.Arrow194 = New System.Windows.Forms.Label
        Me.Arrow193 = New System.Windows.Forms.Label
        Me.Arrow192 = New System.Windows.Forms.Label
        Me.Arrow191 = New System.Windows.Forms.Label
        Me.Arrow189 = New System.Windows.Forms.Label
        Me.Arrow179 = New System.Windows.Forms.Label
        Me.Arrow188 = New System.Windows.Forms.Label
        Me.Arrow187 = New System.Windows.Forms.Label
        Me.Arrow186 = New System.Windows.Forms.Label
        Me.Arrow185 = New System.Windows.Forms.Label
        Me.Arrow184 = New System.Windows.Forms.Label
        Me.Arrow183 = New System.Windows.Forms.Label
        Me.Arrow182 = New System.Windows.Forms.Label
        Me.Arrow181 = New System.Windows.Forms.Label
        Me.Arrow178 = New System.Windows.Forms.Label
        Me.Arrow177 = New System.Windows.Forms.Label
        Me.Arrow176 = New System.Windows.Forms.Label
        Me.Arrow175 = New System.Windows.Forms.Label
        Me.Arrow174 = New System.Windows.Forms.Label
        Me.Arrow173 = New System.Windows.Forms.Label
        Me.Arrow172 = New System.Windows.Forms.Label
        Me.Arrow171 = New System.Windows.Forms.Label
        Me.Arrow169 = New System.Windows.Forms.Label
        Me.Arrow159 = New System.Windows.Forms.Label
        Me.Arrow168 = New System.Windows.Forms.Label
        Me.Arrow167 = New System.Windows.Forms.Label
        Me.Arrow166 = New System.Windows.Forms.Label
        Me.Arrow165 = New System.Windows.Forms.Label
        Me.Arrow164 = New System.Windows.Forms.Label
        Me.Arrow163 = New System.Windows.Forms.Label
        Me.Arrow162 = New System.Windows.Forms.Label
        Me.Arrow161 = New System.Windows.Forms.Label
        Me.Arrow158 = New System.Windows.Forms.Label
        Me.Arrow157 = New System.Windows.Forms.Label
        Me.Arrow156 = New System.Windows.Forms.Label
        Me.Arrow155 = New System.Windows.Forms.Label
        Me.Arrow154 = New System.Windows.Forms.Label
        Me.Arrow153 = New System.Windows.Forms.Label
        Me.Arrow152 = New System.Windows.Forms.Label
        Me.Arrow151 = New System.Windows.Forms.Label
        Me.Arrow149 = New System.Windows.Forms.Label
        Me.Arrow139 = New System.Windows.Forms.Label
        Me.Arrow148 = New System.Windows.Forms.Label
        Me.Arrow147 = New System.Windows.Forms.Label
        Me.Arrow146 = New System.Windows.Forms.Label
        Me.Arrow145 = New System.Windows.Forms.Label
        Me.Arrow144 = New System.Windows.Forms.Label
        Me.Arrow143 = New System.Windows.Forms.Label
        Me.Arrow142 = New System.Windows.Forms.Label
        Me.Arrow141 = New System.Windows.Forms.Label
        Me.Arrow138 = New System.Windows.Forms.Label
        Me.Arrow137 = New System.Windows.Forms.Label
        Me.Arrow136 = New System.Windows.Forms.Label
        Me.Arrow135 = New System.Windows.Forms.Label
        Me.Arrow134 = New System.Windows.Forms.Label
        Me.Arrow133 = New System.Windows.Forms.Label
        Me.Arrow132 = New System.Windows.Forms.Label
        Me.Arrow131 = New System.Windows.Forms.Label
        Me.ArrowLossUp9 = New System.Windows.Forms.Label
        Me.ArrowUp199 = New System.Windows.Forms.Label
        Me.ArrowUp198 = New System.Windows.Forms.Label
        Me.ArrowUp197 = New System.Windows.Forms.Label
        Me.ArrowUp196 = New System.Windows.Forms.Label
        Me.ArrowUp195 = New System.Windows.Forms.Label
        Me.ArrowUp194 = New System.Windows.Forms.Label
        Me.ArrowUp193 = New System.Windows.Forms.Label
        Me.ArrowUp192 = New System.Windows.Forms.Label
        Me.ArrowLossUp8 = New System.Windows.Forms.Label
        Me.ArrowUp189 = New System.Windows.Forms.Label
        Me.ArrowUp188 = New System.Windows.Forms.Label
        Me.ArrowUp187 = New System.Windows.Forms.Label
        Me.ArrowUp186 = New System.Windows.Forms.Label
        Me.ArrowUp185 = New System.Windows.Forms.Label
        Me.ArrowUp184 = New System.Windows.Forms.Label
        Me.ArrowUp183 = New System.Windows.Forms.Label
        Me.ArrowUp182 = New System.Windows.Forms.Label
        Me.ArrowLossUp7 = New System.Windows.Forms.Label
        Me.ArrowUp179 = New System.Windows.Forms.Label
        Me.ArrowUp178 = New System.Windows.Forms.Label
        Me.ArrowUp177 = New System.Windows.Forms.Label
        Me.ArrowUp176 = New System.Windows.Forms.Label
        Me.ArrowUp175 = New System.Windows.Forms.Label
        Me.ArrowUp174 = New System.Windows.Forms.Label
        Me.ArrowUp173 = New System.Windows.Forms.Label
        Me.ArrowUp172 = New System.Windows.Forms.Label
        Me.ArrowLossUp6 = New System.Windows.Forms.Label
        Me.ArrowUp169 = New System.Windows.Forms.Label
        Me.ArrowUp168 = New System.Windows.Forms.Label
        Me.ArrowUp167 = New System.Windows.Forms.Label
        Me.ArrowUp166 = New System.Windows.Forms.Label
        Me.ArrowUp165 = New System.Windows.Forms.Label
        Me.ArrowUp164 = New System.Windows.Forms.Label
        Me.ArrowUp163 = New System.Windows.Forms.Label
        Me.ArrowUp162 = New System.Windows.Forms.Label
        Me.ArrowLossUp5 = New System.Windows.Forms.Label
        Me.ArrowUp159 = New System.Windows.Forms.Label
        Me.ArrowUp158 = New System.Windows.Forms.Label
        Me.ArrowUp157 = New System.Windows.Forms.Label
        Me.ArrowUp156 = New System.Windows.Forms.Label
        Me.ArrowUp155 = New System.Windows.Forms.Label
        Me.ArrowUp154 = New System.Windows.Forms.Label
        Me.ArrowUp153 = New System.Windows.Forms.Label
        Me.ArrowUp152 = New System.Windows.Forms.Label
        Me.ArrowLossUp4 = New System.Windows.Forms.Label
        Me.ArrowUp149 = New System.Windows.Forms.Label
        Me.ArrowUp148 = New System.Windows.Forms.Label
        Me.ArrowUp147 = New System.Windows.Forms.Label
        Me.ArrowUp146 = New System.Windows.Forms.Label
        Me.ArrowUp145 = New System.Windows.Forms.Label
        Me.ArrowUp144 = New System.Windows.Forms.Label
        Me.ArrowUp143 = New System.Windows.Forms.Label
        Me.ArrowUp142 = New System.Windows.Forms.Label
        Me.ArrowLossUp3 = New System.Windows.Forms.Label
        Me.ArrowUp139 = New System.Windows.Forms.Label
        Me.ArrowUp138 = New System.Windows.Forms.Label
        Me.ArrowUp137 = New System.Windows.Forms.Label
        Me.ArrowUp136 = New System.Windows.Forms.Label
        Me.ArrowUp135 = New System.Windows.Forms.Label
        Me.ArrowUp134 = New System.Windows.Forms.Label
        Me.ArrowUp133 = New System.Windows.Forms.Label
        Me.ArrowUp132 = New System.Windows.Forms.Label
        Me.Arrow109 = New System.Windows.Forms.Label
        Me.Arrow108 = New System.Windows.Forms.Label
        Me.Arrow107 = New System.Windows.Forms.Label
        Me.Arrow106 = New System.Windows.Forms.Label
        Me.Arrow105 = New System.Windows.Forms.Label
        Me.Arrow104 = New System.Windows.Forms.Label
        Me.Arrow103 = New System.Windows.Forms.Label
        Me.ArrowLossDown8 = New System.Windows.Forms.Label
        Me.ArrowLossDown7 = New System.Windows.Forms.Label
        Me.ArrowLossDown6 = New System.Windows.Forms.Label
        Me.ArrowLossDown5 = New System.Windows.Forms.Label
        Me.ArrowLossDown4 = New System.Windows.Forms.Label
        Me.ArrowLossDown3 = New System.Windows.Forms.Label
        Me.ArrowLossUp2 = New System.Windows.Forms.Label
        Me.Arrow129 = New System.Windows.Forms.Label
        Me.Arrow119 = New System.Windows.Forms.Label
        Me.ArrowLossDown2 = New System.Windows.Forms.Label
        Me.Arrow128 = New System.Windows.Forms.Label
        Me.Arrow127 = New System.Windows.Forms.Label
        Me.Arrow126 = New System.Windows.Forms.Label
        Me.Arrow125 = New System.Windows.Forms.Label
        Me.Arrow102 = New System.Windows.Forms.Label
        Me.ArrowUp129 = New System.Windows.Forms.Label
        Me.ArrowUp128 = New System.Windows.Forms.Label
        Me.ArrowUp127 = New System.Windows.Forms.Label
        Me.ArrowUp126 = New System.Windows.Forms.Label
        Me.ArrowUp125 = New System.Windows.Forms.Label
        Me.ArrowUp124 = New System.Windows.Forms.Label
        Me.ArrowUp123 = New System.Windows.Forms.Label
        Me.ArrowLossUp1 = New System.Windows.Forms.Label
        Me.ArrowUp119 = New System.Windows.Forms.Label
        Me.ArrowUp118 = New System.Windows.Forms.Label
        Me.ArrowUp117 = New System.Windows.Forms.Label
        Me.ArrowUp116 = New System.Windows.Forms.Label
        Me.ArrowUp115 = New System.Windows.Forms.Label
        Me.ArrowUp114 = New System.Windows.Forms.Label
        Me.ArrowUp113 = New System.Windows.Forms.Label
        Me.ArrowUp112 = New System.Windows.Forms.Label
        Me.ArrowLossDown1 = New System.Windows.Forms.Label
        Me.Arrow118 = New System.Windows.Forms.Label
        Me.Arrow117 = New System.Windows.Forms.Label
        Me.Arrow116 = New System.Windows.Forms.Label
        Me.Arrow115 = New System.Windows.Forms.Label
        Me.Arrow114 = New System.Windows.Forms.Label
        Me.Arrow113 = New System.Windows.Forms.Label
        Me.Arrow112 = New System.Windows.Forms.Label
        Me.Arrow111 = New System.Windows.Forms.Label
        Me.Arrow101 = New System.Windows.Forms.Label
        Me.Arrow121 = New System.Windows.Forms.Label
        Me.ArrowUp122 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Arrow124 = New System.Windows.Forms.Label
        Me.Arrow123 = New System.Windows.Forms.Label
        Me.Arrow122 = New System.Windows.Forms.Label
        Me.Question1 = New System.Windows.Forms.Button
        Me.Question2 = New System.Windows.Forms.Button
        Me.LineLoss9 = New System.Windows.Forms.Panel
        Me.LineLoss8 = New System.Windows.Forms.Panel
        Me.LineLoss7 = New System.Windows.Forms.Panel
        Me.LineLoss6 = New System.Windows.Forms.Panel
        Me.LineLoss5 = New System.Windows.Forms.Panel
        Me.LineLoss4 = New System.Windows.Forms.Panel
        Me.LineLoss3 = New System.Windows.Forms.Panel
        Me.LineLoss2 = New System.Windows.Forms.Panel
        Me.LineLoss1 = New System.Windows.Forms.Panel
        Me.Line191 = New System.Windows.Forms.Panel
        Me.Line192 = New System.Windows.Forms.Panel
        Me.Line194 = New System.Windows.Forms.Panel
        Me.Line193 = New System.Windows.Forms.Panel
        Me.Line198 = New System.Windows.Forms.Panel
        Me.Line197 = New System.Windows.Forms.Panel
        Me.Line196 = New System.Windows.Forms.Panel
        Me.Line195 = New System.Windows.Forms.Panel
        Me.LineUpToStart9 = New System.Windows.Forms.Panel
        Me.Line199 = New System.Windows.Forms.Panel
        Me.LineLossDown9 = New System.Windows.Forms.Panel
        Me.LineLossDown8 = New System.Windows.Forms.Panel
        Me.LineUpToStart8 = New System.Windows.Forms.Panel
        Me.Line189 = New System.Windows.Forms.Panel
        Me.Line188 = New System.Windows.Forms.Panel
        Me.Line187 = New System.Windows.Forms.Panel
        Me.Line186 = New System.Windows.Forms.Panel
        Me.Line185 = New System.Windows.Forms.Panel
        Me.Line184 = New System.Windows.Forms.Panel
        Me.Line183 = New System.Windows.Forms.Panel
        Me.Line182 = New System.Windows.Forms.Panel
        Me.Line181 = New System.Windows.Forms.Panel
        Me.LineLossDown7 = New System.Windows.Forms.Panel
        Me.LineUpToStart7 = New System.Windows.Forms.Panel
        Me.Line179 = New System.Windows.Forms.Panel
        Me.Line178 = New System.Windows.Forms.Panel
        Me.Line177 = New System.Windows.Forms.Panel
        Me.Line176 = New System.Windows.Forms.Panel
        Me.Line175 = New System.Windows.Forms.Panel
        Me.Line174 = New System.Windows.Forms.Panel
        Me.Line173 = New System.Windows.Forms.Panel
        Me.Line172 = New System.Windows.Forms.Panel
        Me.Line171 = New System.Windows.Forms.Panel
        Me.LineLossDown6 = New System.Windows.Forms.Panel
        Me.LineUpToStart6 = New System.Windows.Forms.Panel
        Me.Line169 = New System.Windows.Forms.Panel
        Me.Line168 = New System.Windows.Forms.Panel
        Me.Line167 = New System.Windows.Forms.Panel
        Me.Line166 = New System.Windows.Forms.Panel
        Me.Line165 = New System.Windows.Forms.Panel
        Me.Line164 = New System.Windows.Forms.Panel
        Me.Line163 = New System.Windows.Forms.Panel
        Me.Line162 = New System.Windows.Forms.Panel
        Me.Line161 = New System.Windows.Forms.Panel
        Me.LineLossDown5 = New System.Windows.Forms.Panel
        Me.LineUpToStart5 = New System.Windows.Forms.Panel
        Me.Line159 = New System.Windows.Forms.Panel
        Me.Line158 = New System.Windows.Forms.Panel
        Me.Line157 = New System.Windows.Forms.Panel
        Me.Line156 = New System.Windows.Forms.Panel
        Me.Line155 = New System.Windows.Forms.Panel
        Me.Line154 = New System.Windows.Forms.Panel
        Me.Line153 = New System.Windows.Forms.Panel
        Me.Line152 = New System.Windows.Forms.Panel
        Me.Line151 = New System.Windows.Forms.Panel
        Me.LineLossDown4 = New System.Windows.Forms.Panel
        Me.LineUpToStart4 = New System.Windows.Forms.Panel
        Me.Line149 = New System.Windows.Forms.Panel
        Me.Line148 = New System.Windows.Forms.Panel
        Me.Line147 = New System.Windows.Forms.Panel
        Me.Line146 = New System.Windows.Forms.Panel
        Me.Line145 = New System.Windows.Forms.Panel
        Me.Line144 = New System.Windows.Forms.Panel
        Me.Line143 = New System.Windows.Forms.Panel
        Me.Line142 = New System.Windows.Forms.Panel
        Me.Line141 = New System.Windows.Forms.Panel
        Me.LineLossDown1 = New System.Windows.Forms.Panel
        Me.LineUpToStart1 = New System.Windows.Forms.Panel
        Me.Line119 = New System.Windows.Forms.Panel
        Me.Line118 = New System.Windows.Forms.Panel
        Me.Line117 = New System.Windows.Forms.Panel
        Me.Line116 = New System.Windows.Forms.Panel
        Me.Line115 = New System.Windows.Forms.Panel
        Me.Line114 = New System.Windows.Forms.Panel
        Me.Line113 = New System.Windows.Forms.Panel
        Me.Line112 = New System.Windows.Forms.Panel
        Me.Line111 = New System.Windows.Forms.Panel
        Me.LineLossDown2 = New System.Windows.Forms.Panel
        Me.LineUpToStart2 = New System.Windows.Forms.Panel
        Me.Line129 = New System.Windows.Forms.Panel
        Me.Line128 = New System.Windows.Forms.Panel
        Me.Line127 = New System.Windows.Forms.Panel
        Me.Line126 = New System.Windows.Forms.Panel
        Me.Line125 = New System.Windows.Forms.Panel
        Me.Line124 = New System.Windows.Forms.Panel
        Me.Line123 = New System.Windows.Forms.Panel
        Me.Line122 = New System.Windows.Forms.Panel
        Me.Line121 = New System.Windows.Forms.Panel
        Me.LineLossDown3 = New System.Windows.Forms.Panel
        Me.LineUpToStart3 = New System.Windows.Forms.Panel
        Me.Line139 = New System.Windows.Forms.Panel
        Me.Line138 = New System.Windows.Forms.Panel
        Me.Line137 = New System.Windows.Forms.Panel
        Me.Line136 = New System.Windows.Forms.Panel
        Me.Line135 = New System.Windows.Forms.Panel
        Me.Line134 = New System.Windows.Forms.Panel
        Me.Line133 = New System.Windows.Forms.Panel
        Me.Line132 = New System.Windows.Forms.Panel
        Me.Line131 = New System.Windows.Forms.Panel
        Me.HelpTip1 = New System.Windows.Forms.Label
        Me.HelpTip2 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelLoss1 = New System.Windows.Forms.Panel
        Me.LineLossLeft1 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft1 = New System.Windows.Forms.Label
        Me.LineLoss111 = New System.Windows.Forms.Panel
        Me.LineLoss112 = New System.Windows.Forms.Panel
        Me.LineLoss113 = New System.Windows.Forms.Panel
        Me.LineLoss114 = New System.Windows.Forms.Panel
        Me.LineLoss115 = New System.Windows.Forms.Panel
        Me.LineLoss116 = New System.Windows.Forms.Panel
        Me.LineLoss117 = New System.Windows.Forms.Panel
        Me.LineLoss118 = New System.Windows.Forms.Panel
        Me.LineLoss119 = New System.Windows.Forms.Panel
        Me.PanelLoss2 = New System.Windows.Forms.Panel
        Me.LineLossLeft2 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft2 = New System.Windows.Forms.Label
        Me.LineLoss211 = New System.Windows.Forms.Panel
        Me.LineLoss212 = New System.Windows.Forms.Panel
        Me.LineLoss213 = New System.Windows.Forms.Panel
        Me.LineLoss214 = New System.Windows.Forms.Panel
        Me.LineLoss215 = New System.Windows.Forms.Panel
        Me.LineLoss216 = New System.Windows.Forms.Panel
        Me.LineLoss217 = New System.Windows.Forms.Panel
        Me.LineLoss218 = New System.Windows.Forms.Panel
        Me.LineLoss219 = New System.Windows.Forms.Panel
        Me.PanelLoss3 = New System.Windows.Forms.Panel
        Me.LineLossLeft3 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft3 = New System.Windows.Forms.Label
        Me.LineLoss311 = New System.Windows.Forms.Panel
        Me.LineLoss312 = New System.Windows.Forms.Panel
        Me.LineLoss313 = New System.Windows.Forms.Panel
        Me.LineLoss314 = New System.Windows.Forms.Panel
        Me.LineLoss315 = New System.Windows.Forms.Panel
        Me.LineLoss316 = New System.Windows.Forms.Panel
        Me.LineLoss317 = New System.Windows.Forms.Panel
        Me.LineLoss318 = New System.Windows.Forms.Panel
        Me.LineLoss319 = New System.Windows.Forms.Panel
        Me.PanelLoss4 = New System.Windows.Forms.Panel
        Me.LineLossLeft4 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft4 = New System.Windows.Forms.Label
        Me.LineLoss411 = New System.Windows.Forms.Panel
        Me.LineLoss412 = New System.Windows.Forms.Panel
        Me.LineLoss413 = New System.Windows.Forms.Panel
        Me.LineLoss414 = New System.Windows.Forms.Panel
        Me.LineLoss415 = New System.Windows.Forms.Panel
        Me.LineLoss416 = New System.Windows.Forms.Panel
        Me.LineLoss417 = New System.Windows.Forms.Panel
        Me.LineLoss418 = New System.Windows.Forms.Panel
        Me.LineLoss419 = New System.Windows.Forms.Panel
        Me.PanelLoss5 = New System.Windows.Forms.Panel
        Me.LineLossLeft5 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft5 = New System.Windows.Forms.Label
        Me.LineLoss511 = New System.Windows.Forms.Panel
        Me.LineLoss512 = New System.Windows.Forms.Panel
        Me.LineLoss513 = New System.Windows.Forms.Panel
        Me.LineLoss514 = New System.Windows.Forms.Panel
        Me.LineLoss515 = New System.Windows.Forms.Panel
        Me.LineLoss516 = New System.Windows.Forms.Panel
        Me.LineLoss517 = New System.Windows.Forms.Panel
        Me.LineLoss518 = New System.Windows.Forms.Panel
        Me.LineLoss519 = New System.Windows.Forms.Panel
        Me.PanelLoss6 = New System.Windows.Forms.Panel
        Me.LineLossLeft6 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft6 = New System.Windows.Forms.Label
        Me.LineLoss611 = New System.Windows.Forms.Panel
        Me.LineLoss612 = New System.Windows.Forms.Panel
        Me.LineLoss613 = New System.Windows.Forms.Panel
        Me.LineLoss614 = New System.Windows.Forms.Panel
        Me.LineLoss615 = New System.Windows.Forms.Panel
        Me.LineLoss616 = New System.Windows.Forms.Panel
        Me.LineLoss617 = New System.Windows.Forms.Panel
        Me.LineLoss618 = New System.Windows.Forms.Panel
        Me.LineLoss619 = New System.Windows.Forms.Panel
        Me.PanelLoss7 = New System.Windows.Forms.Panel
        Me.LineLossLeft7 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft7 = New System.Windows.Forms.Label
        Me.LineLoss711 = New System.Windows.Forms.Panel
        Me.LineLoss712 = New System.Windows.Forms.Panel
        Me.LineLoss713 = New System.Windows.Forms.Panel
        Me.LineLoss714 = New System.Windows.Forms.Panel
        Me.LineLoss715 = New System.Windows.Forms.Panel
        Me.LineLoss716 = New System.Windows.Forms.Panel
        Me.LineLoss717 = New System.Windows.Forms.Panel
        Me.LineLoss718 = New System.Windows.Forms.Panel
        Me.LineLoss719 = New System.Windows.Forms.Panel
        Me.PanelLoss8 = New System.Windows.Forms.Panel
        Me.LineLossLeft8 = New System.Windows.Forms.Panel
        Me.ArrowLossLeft8 = New System.Windows.Forms.Label
        Me.LineLoss811 = New System.Windows.Forms.Panel
        Me.LineLoss812 = New System.Windows.Forms.Panel
        Me.LineLoss813 = New System.Windows.Forms.Panel
        Me.LineLoss814 = New System.Windows.Forms.Panel
        Me.LineLoss815 = New System.Windows.Forms.Panel
        Me.LineLoss816 = New System.Windows.Forms.Panel
        Me.LineLoss817 = New System.Windows.Forms.Panel
        Me.LineLoss818 = New System.Windows.Forms.Panel
        Me.LineLoss819 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Question1HelpPanel.SuspendLayout()
        Me.Question2HelpPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelLoss1.SuspendLayout()
        Me.PanelLoss2.SuspendLayout()
        Me.PanelLoss3.SuspendLayout()
        Me.PanelLoss4.SuspendLayout()
        Me.PanelLoss5.SuspendLayout()
        Me.PanelLoss6.SuspendLayout()
        Me.PanelLoss7.SuspendLayout()
        Me.PanelLoss8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(137, 13)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown7.TabIndex = 0
        Me.NumericUpDown7.TabStop = False
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Lavender
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(64, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(68, 17)
        Me.Label19.TabIndex = 2912
        Me.Label19.Text = "BANKROLL"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label19, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( 100 - 1" & _
                "00,000 )")
        Me.Label19.UseCompatibleTextRendering = True
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Violet
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonReset.Location = New System.Drawing.Point(479, 578)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReset.TabIndex = 2901
        Me.ButtonReset.TabStop = False
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseCompatibleTextRendering = True
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 2100
        Me.ButtonFinished.TabStop = False
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseCompatibleTextRendering = True
        Me.ButtonFinished.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.PaleGreen
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(47, 108)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(71, 18)
        Me.Label32.TabIndex = 2701
        Me.Label32.Text = "Start"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip3.SetToolTip(Me.Label32, "Start:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Bet wagered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on th" & _
                "e first hand")
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(359, 21)
        Me.Label14.TabIndex = 1634
        Me.Label14.Text = "PRESET BET STRATEGY FOR SHORT RUNS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'LabelToStart1
        '
        Me.LabelToStart1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart1.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart1.Location = New System.Drawing.Point(905, 125)
        Me.LabelToStart1.Name = "LabelToStart1"
        Me.LabelToStart1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart1.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart1.TabIndex = 2698
        Me.LabelToStart1.Text = "To Start"
        Me.LabelToStart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart1.UseCompatibleTextRendering = True
        Me.LabelToStart1.Visible = False
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 2915
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 2923
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = True
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(263, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(399, 13)
        Me.Label3.TabIndex = 2929
        Me.Label3.Text = "Set Start Bet and the Bet to wager on hands following a Loss"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FinishedTip
        '
        Me.FinishedTip.BackColor = System.Drawing.SystemColors.Info
        Me.FinishedTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinishedTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishedTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinishedTip.Location = New System.Drawing.Point(741, 578)
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Size = New System.Drawing.Size(124, 30)
        Me.FinishedTip.TabIndex = 2949
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as BET STRATEGY"
        Me.FinishedTip.Visible = False
        '
        'CancelTip
        '
        Me.CancelTip.BackColor = System.Drawing.SystemColors.Info
        Me.CancelTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelTip.Location = New System.Drawing.Point(148, 591)
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Size = New System.Drawing.Size(119, 17)
        Me.CancelTip.TabIndex = 2950
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        '
        'ResetTip
        '
        Me.ResetTip.BackColor = System.Drawing.SystemColors.Info
        Me.ResetTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ResetTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ResetTip.Location = New System.Drawing.Point(543, 591)
        Me.ResetTip.Name = "ResetTip"
        Me.ResetTip.Size = New System.Drawing.Size(67, 17)
        Me.ResetTip.TabIndex = 2951
        Me.ResetTip.Text = "Set Defaults"
        Me.ResetTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetTip.Visible = False
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.BackColor = System.Drawing.Color.PaleGreen
        Me.NumericUpDown111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown111.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown111.Items.Add("10000")
        Me.NumericUpDown111.Items.Add("9900")
        Me.NumericUpDown111.Items.Add("9800")
        Me.NumericUpDown111.Items.Add("9700")
        Me.NumericUpDown111.Items.Add("9600")
        Me.NumericUpDown111.Items.Add("9500")
        Me.NumericUpDown111.Items.Add("9400")
        Me.NumericUpDown111.Items.Add("9300")
        Me.NumericUpDown111.Items.Add("9200")
        Me.NumericUpDown111.Items.Add("9100")
        Me.NumericUpDown111.Items.Add("9000")
        Me.NumericUpDown111.Items.Add("8900")
        Me.NumericUpDown111.Items.Add("8800")
        Me.NumericUpDown111.Items.Add("8700")
        Me.NumericUpDown111.Items.Add("8600")
        Me.NumericUpDown111.Items.Add("8500")
        Me.NumericUpDown111.Items.Add("8400")
        Me.NumericUpDown111.Items.Add("8300")
        Me.NumericUpDown111.Items.Add("8200")
        Me.NumericUpDown111.Items.Add("8100")
        Me.NumericUpDown111.Items.Add("8000")
        Me.NumericUpDown111.Items.Add("7900")
        Me.NumericUpDown111.Items.Add("7800")
        Me.NumericUpDown111.Items.Add("7700")
        Me.NumericUpDown111.Items.Add("7600")
        Me.NumericUpDown111.Items.Add("7500")
        Me.NumericUpDown111.Items.Add("7400")
        Me.NumericUpDown111.Items.Add("7300")
        Me.NumericUpDown111.Items.Add("7200")
        Me.NumericUpDown111.Items.Add("7100")
        Me.NumericUpDown111.Items.Add("7000")
        Me.NumericUpDown111.Items.Add("6900")
        Me.NumericUpDown111.Items.Add("6800")
        Me.NumericUpDown111.Items.Add("6700")
        Me.NumericUpDown111.Items.Add("6600")
        Me.NumericUpDown111.Items.Add("6500")
        Me.NumericUpDown111.Items.Add("6400")
        Me.NumericUpDown111.Items.Add("6300")
        Me.NumericUpDown111.Items.Add("6200")
        Me.NumericUpDown111.Items.Add("6100")
        Me.NumericUpDown111.Items.Add("6000")
        Me.NumericUpDown111.Items.Add("5900")
        Me.NumericUpDown111.Items.Add("5800")
        Me.NumericUpDown111.Items.Add("5700")
        Me.NumericUpDown111.Items.Add("5600")
        Me.NumericUpDown111.Items.Add("5500")
        Me.NumericUpDown111.Items.Add("5400")
        Me.NumericUpDown111.Items.Add("5300")
        Me.NumericUpDown111.Items.Add("5200")
        Me.NumericUpDown111.Items.Add("5100")
        Me.NumericUpDown111.Items.Add("5000")
        Me.NumericUpDown111.Items.Add("4900")
        Me.NumericUpDown111.Items.Add("4800")
        Me.NumericUpDown111.Items.Add("4700")
        Me.NumericUpDown111.Items.Add("4600")
        Me.NumericUpDown111.Items.Add("4500")
        Me.NumericUpDown111.Items.Add("4400")
        Me.NumericUpDown111.Items.Add("4300")
        Me.NumericUpDown111.Items.Add("4200")
        Me.NumericUpDown111.Items.Add("4100")
        Me.NumericUpDown111.Items.Add("4000")
        Me.NumericUpDown111.Items.Add("3900")
        Me.NumericUpDown111.Items.Add("3800")
        Me.NumericUpDown111.Items.Add("3700")
        Me.NumericUpDown111.Items.Add("3600")
        Me.NumericUpDown111.Items.Add("3500")
        Me.NumericUpDown111.Items.Add("3400")
        Me.NumericUpDown111.Items.Add("3300")
        Me.NumericUpDown111.Items.Add("3200")
        Me.NumericUpDown111.Items.Add("3100")
        Me.NumericUpDown111.Items.Add("3000")
        Me.NumericUpDown111.Items.Add("2900")
        Me.NumericUpDown111.Items.Add("2800")
        Me.NumericUpDown111.Items.Add("2700")
        Me.NumericUpDown111.Items.Add("2600")
        Me.NumericUpDown111.Items.Add("2500")
        Me.NumericUpDown111.Items.Add("2400")
        Me.NumericUpDown111.Items.Add("2300")
        Me.NumericUpDown111.Items.Add("2200")
        Me.NumericUpDown111.Items.Add("2100")
        Me.NumericUpDown111.Items.Add("2000")
        Me.NumericUpDown111.Items.Add("1900")
        Me.NumericUpDown111.Items.Add("1800")
        Me.NumericUpDown111.Items.Add("1700")
        Me.NumericUpDown111.Items.Add("1600")
        Me.NumericUpDown111.Items.Add("1500")
        Me.NumericUpDown111.Items.Add("1400")
        Me.NumericUpDown111.Items.Add("1300")
        Me.NumericUpDown111.Items.Add("1200")
        Me.NumericUpDown111.Items.Add("1100")
        Me.NumericUpDown111.Items.Add("1000")
        Me.NumericUpDown111.Items.Add("990")
        Me.NumericUpDown111.Items.Add("980")
        Me.NumericUpDown111.Items.Add("970")
        Me.NumericUpDown111.Items.Add("960")
        Me.NumericUpDown111.Items.Add("950")
        Me.NumericUpDown111.Items.Add("940")
        Me.NumericUpDown111.Items.Add("930")
        Me.NumericUpDown111.Items.Add("920")
        Me.NumericUpDown111.Items.Add("910")
        Me.NumericUpDown111.Items.Add("900")
        Me.NumericUpDown111.Items.Add("890")
        Me.NumericUpDown111.Items.Add("880")
        Me.NumericUpDown111.Items.Add("870")
        Me.NumericUpDown111.Items.Add("860")
        Me.NumericUpDown111.Items.Add("850")
        Me.NumericUpDown111.Items.Add("840")
        Me.NumericUpDown111.Items.Add("830")
        Me.NumericUpDown111.Items.Add("820")
        Me.NumericUpDown111.Items.Add("810")
        Me.NumericUpDown111.Items.Add("800")
        Me.NumericUpDown111.Items.Add("790")
        Me.NumericUpDown111.Items.Add("780")
        Me.NumericUpDown111.Items.Add("770")
        Me.NumericUpDown111.Items.Add("760")
        Me.NumericUpDown111.Items.Add("750")
        Me.NumericUpDown111.Items.Add("740")
        Me.NumericUpDown111.Items.Add("730")
        Me.NumericUpDown111.Items.Add("720")
        Me.NumericUpDown111.Items.Add("710")
        Me.NumericUpDown111.Items.Add("700")
        Me.NumericUpDown111.Items.Add("690")
        Me.NumericUpDown111.Items.Add("680")
        Me.NumericUpDown111.Items.Add("670")
        Me.NumericUpDown111.Items.Add("660")
        Me.NumericUpDown111.Items.Add("650")
        Me.NumericUpDown111.Items.Add("640")
        Me.NumericUpDown111.Items.Add("630")
        Me.NumericUpDown111.Items.Add("620")
        Me.NumericUpDown111.Items.Add("610")
        Me.NumericUpDown111.Items.Add("600")
        Me.NumericUpDown111.Items.Add("590")
        Me.NumericUpDown111.Items.Add("580")
        Me.NumericUpDown111.Items.Add("570")
        Me.NumericUpDown111.Items.Add("560")
        Me.NumericUpDown111.Items.Add("550")
        Me.NumericUpDown111.Items.Add("540")
        Me.NumericUpDown111.Items.Add("530")
        Me.NumericUpDown111.Items.Add("520")
        Me.NumericUpDown111.Items.Add("510")
        Me.NumericUpDown111.Items.Add("500")
        Me.NumericUpDown111.Items.Add("490")
        Me.NumericUpDown111.Items.Add("480")
        Me.NumericUpDown111.Items.Add("470")
        Me.NumericUpDown111.Items.Add("460")
        Me.NumericUpDown111.Items.Add("450")
        Me.NumericUpDown111.Items.Add("440")
        Me.NumericUpDown111.Items.Add("430")
        Me.NumericUpDown111.Items.Add("420")
        Me.NumericUpDown111.Items.Add("410")
        Me.NumericUpDown111.Items.Add("400")
        Me.NumericUpDown111.Items.Add("390")
        Me.NumericUpDown111.Items.Add("380")
        Me.NumericUpDown111.Items.Add("370")
        Me.NumericUpDown111.Items.Add("360")
        Me.NumericUpDown111.Items.Add("350")
        Me.NumericUpDown111.Items.Add("340")
        Me.NumericUpDown111.Items.Add("330")
        Me.NumericUpDown111.Items.Add("320")
        Me.NumericUpDown111.Items.Add("310")
        Me.NumericUpDown111.Items.Add("300")
        Me.NumericUpDown111.Items.Add("290")
        Me.NumericUpDown111.Items.Add("280")
        Me.NumericUpDown111.Items.Add("270")
        Me.NumericUpDown111.Items.Add("260")
        Me.NumericUpDown111.Items.Add("250")
        Me.NumericUpDown111.Items.Add("240")
        Me.NumericUpDown111.Items.Add("230")
        Me.NumericUpDown111.Items.Add("220")
        Me.NumericUpDown111.Items.Add("210")
        Me.NumericUpDown111.Items.Add("200")
        Me.NumericUpDown111.Items.Add("195")
        Me.NumericUpDown111.Items.Add("190")
        Me.NumericUpDown111.Items.Add("185")
        Me.NumericUpDown111.Items.Add("180")
        Me.NumericUpDown111.Items.Add("175")
        Me.NumericUpDown111.Items.Add("170")
        Me.NumericUpDown111.Items.Add("165")
        Me.NumericUpDown111.Items.Add("160")
        Me.NumericUpDown111.Items.Add("155")
        Me.NumericUpDown111.Items.Add("150")
        Me.NumericUpDown111.Items.Add("145")
        Me.NumericUpDown111.Items.Add("140")
        Me.NumericUpDown111.Items.Add("135")
        Me.NumericUpDown111.Items.Add("130")
        Me.NumericUpDown111.Items.Add("125")
        Me.NumericUpDown111.Items.Add("120")
        Me.NumericUpDown111.Items.Add("115")
        Me.NumericUpDown111.Items.Add("110")
        Me.NumericUpDown111.Items.Add("105")
        Me.NumericUpDown111.Items.Add("100")
        Me.NumericUpDown111.Items.Add("99")
        Me.NumericUpDown111.Items.Add("98")
        Me.NumericUpDown111.Items.Add("97")
        Me.NumericUpDown111.Items.Add("96")
        Me.NumericUpDown111.Items.Add("95")
        Me.NumericUpDown111.Items.Add("94")
        Me.NumericUpDown111.Items.Add("93")
        Me.NumericUpDown111.Items.Add("92")
        Me.NumericUpDown111.Items.Add("91")
        Me.NumericUpDown111.Items.Add("90")
        Me.NumericUpDown111.Items.Add("89")
        Me.NumericUpDown111.Items.Add("88")
        Me.NumericUpDown111.Items.Add("87")
        Me.NumericUpDown111.Items.Add("86")
        Me.NumericUpDown111.Items.Add("85")
        Me.NumericUpDown111.Items.Add("84")
        Me.NumericUpDown111.Items.Add("83")
        Me.NumericUpDown111.Items.Add("82")
        Me.NumericUpDown111.Items.Add("81")
        Me.NumericUpDown111.Items.Add("80")
        Me.NumericUpDown111.Items.Add("79")
        Me.NumericUpDown111.Items.Add("78")
        Me.NumericUpDown111.Items.Add("77")
        Me.NumericUpDown111.Items.Add("76")
        Me.NumericUpDown111.Items.Add("75")
        Me.NumericUpDown111.Items.Add("74")
        Me.NumericUpDown111.Items.Add("73")
        Me.NumericUpDown111.Items.Add("72")
        Me.NumericUpDown111.Items.Add("71")
        Me.NumericUpDown111.Items.Add("70")
        Me.NumericUpDown111.Items.Add("69")
        Me.NumericUpDown111.Items.Add("68")
        Me.NumericUpDown111.Items.Add("67")
        Me.NumericUpDown111.Items.Add("66")
        Me.NumericUpDown111.Items.Add("65")
        Me.NumericUpDown111.Items.Add("64")
        Me.NumericUpDown111.Items.Add("63")
        Me.NumericUpDown111.Items.Add("62")
        Me.NumericUpDown111.Items.Add("61")
        Me.NumericUpDown111.Items.Add("60")
        Me.NumericUpDown111.Items.Add("59")
        Me.NumericUpDown111.Items.Add("58")
        Me.NumericUpDown111.Items.Add("57")
        Me.NumericUpDown111.Items.Add("56")
        Me.NumericUpDown111.Items.Add("55")
        Me.NumericUpDown111.Items.Add("54")
        Me.NumericUpDown111.Items.Add("53")
        Me.NumericUpDown111.Items.Add("52")
        Me.NumericUpDown111.Items.Add("51")
        Me.NumericUpDown111.Items.Add("50")
        Me.NumericUpDown111.Items.Add("49")
        Me.NumericUpDown111.Items.Add("48")
        Me.NumericUpDown111.Items.Add("47")
        Me.NumericUpDown111.Items.Add("46")
        Me.NumericUpDown111.Items.Add("45")
        Me.NumericUpDown111.Items.Add("44")
        Me.NumericUpDown111.Items.Add("43")
        Me.NumericUpDown111.Items.Add("42")
        Me.NumericUpDown111.Items.Add("41")
        Me.NumericUpDown111.Items.Add("40")
        Me.NumericUpDown111.Items.Add("39")
        Me.NumericUpDown111.Items.Add("38")
        Me.NumericUpDown111.Items.Add("37")
        Me.NumericUpDown111.Items.Add("36")
        Me.NumericUpDown111.Items.Add("35")
        Me.NumericUpDown111.Items.Add("34")
        Me.NumericUpDown111.Items.Add("33")
        Me.NumericUpDown111.Items.Add("32")
        Me.NumericUpDown111.Items.Add("31")
        Me.NumericUpDown111.Items.Add("30")
        Me.NumericUpDown111.Items.Add("29")
        Me.NumericUpDown111.Items.Add("28")
        Me.NumericUpDown111.Items.Add("27")
        Me.NumericUpDown111.Items.Add("26")
        Me.NumericUpDown111.Items.Add("25")
        Me.NumericUpDown111.Items.Add("24")
        Me.NumericUpDown111.Items.Add("23")
        Me.NumericUpDown111.Items.Add("22")
        Me.NumericUpDown111.Items.Add("21")
        Me.NumericUpDown111.Items.Add("20")
        Me.NumericUpDown111.Items.Add("19")
        Me.NumericUpDown111.Items.Add("18")
        Me.NumericUpDown111.Items.Add("17")
        Me.NumericUpDown111.Items.Add("16")
        Me.NumericUpDown111.Items.Add("15")
        Me.NumericUpDown111.Items.Add("14")
        Me.NumericUpDown111.Items.Add("13")
        Me.NumericUpDown111.Items.Add("12")
        Me.NumericUpDown111.Items.Add("11")
        Me.NumericUpDown111.Items.Add("10")
        Me.NumericUpDown111.Items.Add("9")
        Me.NumericUpDown111.Items.Add("8")
        Me.NumericUpDown111.Items.Add("7")
        Me.NumericUpDown111.Items.Add("6")
        Me.NumericUpDown111.Items.Add("5")
        Me.NumericUpDown111.Items.Add("4")
        Me.NumericUpDown111.Items.Add("3")
        Me.NumericUpDown111.Items.Add("2")
        Me.NumericUpDown111.Items.Add("1")
        Me.NumericUpDown111.Items.Add("To Start")
        Me.NumericUpDown111.Location = New System.Drawing.Point(133, 125)
        Me.NumericUpDown111.Margin = New System.Windows.Forms.Padding(8)
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.ReadOnly = True
        Me.NumericUpDown111.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown111.TabIndex = 12
        Me.NumericUpDown111.Text = "To Start"
        Me.NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.BackColor = System.Drawing.Color.PaleGreen
        Me.NumericUpDown112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown112.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown112.Items.Add("10000")
        Me.NumericUpDown112.Items.Add("9900")
        Me.NumericUpDown112.Items.Add("9800")
        Me.NumericUpDown112.Items.Add("9700")
        Me.NumericUpDown112.Items.Add("9600")
        Me.NumericUpDown112.Items.Add("9500")
        Me.NumericUpDown112.Items.Add("9400")
        Me.NumericUpDown112.Items.Add("9300")
        Me.NumericUpDown112.Items.Add("9200")
        Me.NumericUpDown112.Items.Add("9100")
        Me.NumericUpDown112.Items.Add("9000")
        Me.NumericUpDown112.Items.Add("8900")
        Me.NumericUpDown112.Items.Add("8800")
        Me.NumericUpDown112.Items.Add("8700")
        Me.NumericUpDown112.Items.Add("8600")
        Me.NumericUpDown112.Items.Add("8500")
        Me.NumericUpDown112.Items.Add("8400")
        Me.NumericUpDown112.Items.Add("8300")
        Me.NumericUpDown112.Items.Add("8200")
        Me.NumericUpDown112.Items.Add("8100")
        Me.NumericUpDown112.Items.Add("8000")
        Me.NumericUpDown112.Items.Add("7900")
        Me.NumericUpDown112.Items.Add("7800")
        Me.NumericUpDown112.Items.Add("7700")
        Me.NumericUpDown112.Items.Add("7600")
        Me.NumericUpDown112.Items.Add("7500")
        Me.NumericUpDown112.Items.Add("7400")
        Me.NumericUpDown112.Items.Add("7300")
        Me.NumericUpDown112.Items.Add("7200")
        Me.NumericUpDown112.Items.Add("7100")
        Me.NumericUpDown112.Items.Add("7000")
        Me.NumericUpDown112.Items.Add("6900")
        Me.NumericUpDown112.Items.Add("6800")
        Me.NumericUpDown112.Items.Add("6700")
        Me.NumericUpDown112.Items.Add("6600")
        Me.NumericUpDown112.Items.Add("6500")
        Me.NumericUpDown112.Items.Add("6400")
        Me.NumericUpDown112.Items.Add("6300")
        Me.NumericUpDown112.Items.Add("6200")
        Me.NumericUpDown112.Items.Add("6100")
        Me.NumericUpDown112.Items.Add("6000")
        Me.NumericUpDown112.Items.Add("5900")
        Me.NumericUpDown112.Items.Add("5800")
        Me.NumericUpDown112.Items.Add("5700")
        Me.NumericUpDown112.Items.Add("5600")
        Me.NumericUpDown112.Items.Add("5500")
        Me.NumericUpDown112.Items.Add("5400")
        Me.NumericUpDown112.Items.Add("5300")
        Me.NumericUpDown112.Items.Add("5200")
        Me.NumericUpDown112.Items.Add("5100")
        Me.NumericUpDown112.Items.Add("5000")
        Me.NumericUpDown112.Items.Add("4900")
        Me.NumericUpDown112.Items.Add("4800")
        Me.NumericUpDown112.Items.Add("4700")
        Me.NumericUpDown112.Items.Add("4600")
        Me.NumericUpDown112.Items.Add("4500")
        Me.NumericUpDown112.Items.Add("4400")
        Me.NumericUpDown112.Items.Add("4300")
        Me.NumericUpDown112.Items.Add("4200")
        Me.NumericUpDown112.Items.Add("4100")
        Me.NumericUpDown112.Items.Add("4000")
        Me.NumericUpDown112.Items.Add("3900")
        Me.NumericUpDown112.Items.Add("3800")
        Me.NumericUpDown112.Items.Add("3700")
        Me.NumericUpDown112.Items.Add("3600")
        Me.NumericUpDown112.Items.Add("3500")
        Me.NumericUpDown112.Items.Add("3400")
        Me.NumericUpDown112.Items.Add("3300")
        Me.NumericUpDown112.Items.Add("3200")
        Me.NumericUpDown112.Items.Add("3100")
        Me.NumericUpDown112.Items.Add("3000")
        Me.NumericUpDown112.Items.Add("2900")
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
        Me.InitializeComponentPart24()
        Me.InitializeComponentPart25()
        Me.InitializeComponentPart26()
        Me.InitializeComponentPart27()
        Me.InitializeComponentPart28()
    End Sub

End Class
