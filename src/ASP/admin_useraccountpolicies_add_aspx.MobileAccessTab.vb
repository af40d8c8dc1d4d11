Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 24 of the 51 that control279 appends to MobileMaxRecords, at zero-based index 23.
        ' Text and Value are the same string, so the posted value is exactly the number the user
        ' reads.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ' As with every item here, the skin is applied before Text and Value are set, so these
        ' assignments override anything the stylesheet theme supplies.
        ctrl4.ApplyStyleSheetSkin(Me)

        ' The value 230 opens a run from control303 to control330 that rises by 10 per control.
        ' Control n holds 230 + 10 × (n − 303).
        ctrl4.Text = "230"
        ctrl4.Value = "230"

        ' Traced just before being returned to control279, which appends it.
        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 59191, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 25 of MobileMaxRecords (index 24): 230 + 10 × 1 = 240.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "240"
        ctrl3.Value = "240"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 59287, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 26 (index 25): 230 + 10 × 2 = 250.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "250"
        ctrl2.Value = "250"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 59383, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control306() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 27 (index 26): 230 + 10 × 3 = 260.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "260"
        ctrl1.Value = "260"

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 59479, 50, False})

        Return ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control307() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 28 (index 27): 230 + 10 × 4 = 270.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "270"
        ctrl.Value = "270"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59575, 50, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control308 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control308() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 29 (index 28): 230 + 10 × 5 = 280. The value is stored as the string "280", not a
        ' number, so readers must convert it.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl4.ApplyStyleSheetSkin(Me)

        ctrl4.Text = "280"
        ctrl4.Value = "280"

        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 59671, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control309() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 30 (index 29): 230 + 10 × 6 = 290.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "290"
        ctrl3.Value = "290"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 59767, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control310() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 31 (index 30): 230 + 10 × 7 = 300.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "300"
        ctrl2.Value = "300"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 59863, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control311() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 32 (index 31): 230 + 10 × 8 = 310.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "310"
        ctrl1.Value = "310"

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 59959, 50, False})

        Return ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control312() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 33 (index 32): 230 + 10 × 9 = 320.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "320"
        ctrl.Value = "320"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60055, 50, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control313() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 34 (index 33): 230 + 10 × 10 = 330.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl4.ApplyStyleSheetSkin(Me)

        ctrl4.Text = "330"
        ctrl4.Value = "330"

        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 60151, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control314() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 35 (index 34): 230 + 10 × 11 = 340.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "340"
        ctrl3.Value = "340"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 60247, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control315() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 36 (index 35): 230 + 10 × 12 = 350.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "350"
        ctrl2.Value = "350"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 60343, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 37 (index 36): 230 + 10 × 13 = 360.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "360"
        ctrl1.Value = "360"

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 60439, 50, False})

        Return ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 38 (index 37): 230 + 10 × 14 = 370.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "370"
        ctrl.Value = "370"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60535, 50, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control318 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control318() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 39 (index 38): 230 + 10 × 15 = 380.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl4.ApplyStyleSheetSkin(Me)

        ctrl4.Text = "380"
        ctrl4.Value = "380"

        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 60631, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control319 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control319() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 40 (index 39): 230 + 10 × 16 = 390.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "390"
        ctrl3.Value = "390"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 60727, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control320 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control320() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 41 (index 40): 230 + 10 × 17 = 400.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "400"
        ctrl2.Value = "400"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 60823, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control321() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 42 (index 41): 230 + 10 × 18 = 410.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "410"
        ctrl1.Value = "410"

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 60919, 50, False})

        Return ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control322 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control322() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 43 (index 42): 230 + 10 × 19 = 420.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "420"
        ctrl.Value = "420"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61015, 50, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control323() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 44 (index 43): 230 + 10 × 20 = 430.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl4.ApplyStyleSheetSkin(Me)

        ctrl4.Text = "430"
        ctrl4.Value = "430"

        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 61111, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control324() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 45 (index 44): 230 + 10 × 21 = 440.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "440"
        ctrl3.Value = "440"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 61207, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control325() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 46 (index 45): 230 + 10 × 22 = 450.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "450"
        ctrl2.Value = "450"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 61303, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control326() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 47 (index 46): 230 + 10 × 23 = 460.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "460"
        ctrl1.Value = "460"

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 61399, 50, False})

        Return ctrl1
    End Function

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control327() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 48 (index 47): 230 + 10 × 24 = 470.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "470"
        ctrl.Value = "470"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61495, 50, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control328() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 49 (index 48): 230 + 10 × 25 = 480.
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl4.ApplyStyleSheetSkin(Me)

        ctrl4.Text = "480"
        ctrl4.Value = "480"

        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 61591, 50, False})

        Return ctrl4
    End Function

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control329() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 50 (index 49): 230 + 10 × 26 = 490.
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl3.ApplyStyleSheetSkin(Me)

        ctrl3.Text = "490"
        ctrl3.Value = "490"

        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 61687, 50, False})

        Return ctrl3
    End Function

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control330() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Entry 51, the last of the list (index 50): 230 + 10 × 27 = 500. No entry follows it.
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl2.ApplyStyleSheetSkin(Me)

        ctrl2.Text = "500"
        ctrl2.Value = "500"

        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 61783, 50, False})

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control279(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Appends 51 items, built by control280 through control330, one call per item. Add
        ' appends, so the k-th call, control(279 + k), lands at index k − 1. For example,
        ' control303 is call 24 and sits at index 23 showing "230". Inserting or moving a call
        ' shifts every later index.
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl5 = Me.__BuildControl__control280

        __ctrl.Add(ctrl5)

        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl6 = Me.__BuildControl__control281

        __ctrl.Add(ctrl6)

        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl7 = Me.__BuildControl__control282

        __ctrl.Add(ctrl7)

        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl8 = Me.__BuildControl__control283

        __ctrl.Add(ctrl8)

        Dim ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl9 = Me.__BuildControl__control284

        __ctrl.Add(ctrl9)

        ' The local ctrl1 holds control285, the sixth item. Local names do not follow the
        ' sequence, and only the order of the Add calls affects the list.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = Me.__BuildControl__control285

        __ctrl.Add(ctrl1)

        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl10 = Me.__BuildControl__control286

        __ctrl.Add(ctrl10)

        Dim ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl11 = Me.__BuildControl__control287

        __ctrl.Add(ctrl11)

        Dim ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl12 = Me.__BuildControl__control288

        __ctrl.Add(ctrl12)

        Dim ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl13 = Me.__BuildControl__control289

        __ctrl.Add(ctrl13)

        Dim ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl14 = Me.__BuildControl__control290

        __ctrl.Add(ctrl14)

        Dim ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl15 = Me.__BuildControl__control291

        __ctrl.Add(ctrl15)

        Dim ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl16 = Me.__BuildControl__control292

        __ctrl.Add(ctrl16)

        Dim ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl17 = Me.__BuildControl__control293

        __ctrl.Add(ctrl17)

        Dim ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl18 = Me.__BuildControl__control294

        __ctrl.Add(ctrl18)

        Dim ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl19 = Me.__BuildControl__control295

        __ctrl.Add(ctrl19)

        Dim ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl20 = Me.__BuildControl__control296

        __ctrl.Add(ctrl20)

        Dim ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl21 = Me.__BuildControl__control297

        __ctrl.Add(ctrl21)

        Dim ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl22 = Me.__BuildControl__control298

        __ctrl.Add(ctrl22)

        Dim ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl23 = Me.__BuildControl__control299

        __ctrl.Add(ctrl23)

        Dim ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl24 = Me.__BuildControl__control300

        __ctrl.Add(ctrl24)

        Dim ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl25 = Me.__BuildControl__control301

        __ctrl.Add(ctrl25)

        Dim ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl26 = Me.__BuildControl__control302

        __ctrl.Add(ctrl26)

        ' From this call onward the entries run 230, 240 and so on up to 500, one per call.
        Dim ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl27 = Me.__BuildControl__control303

        __ctrl.Add(ctrl27)

        Dim ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl28 = Me.__BuildControl__control304

        __ctrl.Add(ctrl28)

        Dim ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl29 = Me.__BuildControl__control305

        __ctrl.Add(ctrl29)

        Dim ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl30 = Me.__BuildControl__control306

        __ctrl.Add(ctrl30)

        Dim ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl31 = Me.__BuildControl__control307

        __ctrl.Add(ctrl31)

        Dim ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl32 = Me.__BuildControl__control308

        __ctrl.Add(ctrl32)

        Dim ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl33 = Me.__BuildControl__control309

        __ctrl.Add(ctrl33)

        Dim ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl34 = Me.__BuildControl__control310

        __ctrl.Add(ctrl34)

        Dim ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl35 = Me.__BuildControl__control311

        __ctrl.Add(ctrl35)

        Dim ctrl36 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl36 = Me.__BuildControl__control312

        __ctrl.Add(ctrl36)

        Dim ctrl37 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl37 = Me.__BuildControl__control313

        __ctrl.Add(ctrl37)

        Dim ctrl38 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl38 = Me.__BuildControl__control314

        __ctrl.Add(ctrl38)

        Dim ctrl39 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl39 = Me.__BuildControl__control315

        __ctrl.Add(ctrl39)

        Dim ctrl40 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl40 = Me.__BuildControl__control316

        __ctrl.Add(ctrl40)

        Dim ctrl41 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl41 = Me.__BuildControl__control317

        __ctrl.Add(ctrl41)

        Dim ctrl42 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl42 = Me.__BuildControl__control318

        __ctrl.Add(ctrl42)

        Dim ctrl43 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl43 = Me.__BuildControl__control319

        __ctrl.Add(ctrl43)

        Dim ctrl44 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl44 = Me.__BuildControl__control320

        __ctrl.Add(ctrl44)

        Dim ctrl45 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl45 = Me.__BuildControl__control321

        __ctrl.Add(ctrl45)

        Dim ctrl46 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl46 = Me.__BuildControl__control322

        __ctrl.Add(ctrl46)

        Dim ctrl47 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl47 = Me.__BuildControl__control323

        __ctrl.Add(ctrl47)

        Dim ctrl48 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl48 = Me.__BuildControl__control324

        __ctrl.Add(ctrl48)

        Dim ctrl49 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl49 = Me.__BuildControl__control325

        __ctrl.Add(ctrl49)

        Dim ctrl50 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl50 = Me.__BuildControl__control326

        __ctrl.Add(ctrl50)

        Dim ctrl51 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl51 = Me.__BuildControl__control327

        __ctrl.Add(ctrl51)

        Dim ctrl52 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl52 = Me.__BuildControl__control328

        __ctrl.Add(ctrl52)

        Dim ctrl53 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl53 = Me.__BuildControl__control329

        __ctrl.Add(ctrl53)

        Dim ctrl54 As Global.Telerik.Web.UI.RadComboBoxItem
        ' Final call: control330 adds "500" as the 51st entry.
        ctrl54 = Me.__BuildControl__control330

        __ctrl.Add(ctrl54)

    End Sub

    '''<summary>
    '''__BuildControlMobileMaxRecords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileMaxRecords() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the MobileMaxRecords combo and stores it in the page field of that name, so the
        ' code-behind reads the instance that RadPageView4 renders. A new combo is created on each
        ' call.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.MobileMaxRecords = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "MobileMaxRecords"
        ctrl.Skin = "Metro"
        ' Width 300 px and a 220 px cap on the opened list, as on every other combo here. With 51
        ' entries, the cap limits how much of the list is visible at once.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' A selection change posts back immediately. CausesValidation False keeps the page
        ' validators from running on that postback.
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' The items go into this combo's own collection after the properties are set. Each call to
        ' control279 adds a fresh set of 51 items.
        Me.__BuildControl__control279(ctrl.Items)

        ' Traced only after its items are filled.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56760, 5183, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control331() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' Closes the MobileMaxRecords value cell and row, then the settings table and its padded
        ' div. The text matches the closing literal of RadPageView1.
        ctrl.Text = vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
            "                        </table>" & vbCrLf & _
            "                    </div>" & vbCrLf & _
            "                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 61943, 154, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView4() As Global.Telerik.Web.UI.RadPageView
        ' Assembles the RadPageView4 tab from five children, in this order: opening literal,
        ' MobileHomePage combo, the literal between the two rows, MobileMaxRecords combo, and the
        ' closing literal. Both combo builders set their page fields, so the fields refer to the
        ' controls shown in this view.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RadPageView4"

        Dim ctrl55 As Global.System.Web.UI.LiteralControl
        ' The opening literal is built first, but it becomes a child only at the first
        ' AddParsedSubObject call below.
        ctrl55 = Me.__BuildControl__control273

        Dim parser As Global.System.Web.UI.IParserAccessor
        ' The IParserAccessor cast appends children as parsed markup would. The sequence of calls
        ' is the render order.
        parser = ctrl

        parser.AddParsedSubObject(ctrl55)

        Dim ctrl56 As Global.Telerik.Web.UI.RadComboBox
        ' MobileHomePage has to come right after the opening literal, which ends inside the first
        ' row's value cell.
        ctrl56 = Me.__BuildControlMobileHomePage
        parser.AddParsedSubObject(ctrl56)

        Dim ctrl57 As Global.System.Web.UI.LiteralControl
        ctrl57 = Me.__BuildControl__control278
        parser.AddParsedSubObject(ctrl57)

        Dim ctrl58 As Global.Telerik.Web.UI.RadComboBox
        ' MobileMaxRecords goes after the literal from control278, which must leave the table open
        ' at the next value cell.
        ctrl58 = Me.__BuildControlMobileMaxRecords
        parser.AddParsedSubObject(ctrl58)

        Dim ctrl59 As Global.System.Web.UI.LiteralControl
        ' Appended last so that it closes the table and div after both combos.
        ctrl59 = Me.__BuildControl__control331
        parser.AddParsedSubObject(ctrl59)

        ' The page view is traced once its five children are attached.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54272, 7847, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control332() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' HTML comments marking the end of the Mobile Access Options tab and the start of the
        ' Password List Options tab. They are sent to the browser as written, visible only in page
        ' source.
        ctrl.Text = vbCrLf & _
            "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & _
            vbCrLf & _
            "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & _
            "                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62119, 144, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control333() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' Opens the Password List Options content: a padded div with an explanatory sentence, a
        ' table with a Setting ID/Setting/Value header at 60/440/200 px, and row E1. The empty
        ' italic line leaves E1 without a subtitle. The text stops inside E1's value cell for the
        ' control appended next.
        ctrl.Text = vbCrLf & _
            "                    <div style=""padding: 15px;"">" & vbCrLf & _
            "                         Each of the options below relate to settings which relate to the creation of new Password Lists.<br /><br />" & vbCrLf & _
            vbCrLf & _
            "                         <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">" & vbCrLf & _
            "                            <tr>" & vbCrLf & _
            "                                <td style=""width: 60px; text-align: center;"">Setting ID</td>" & vbCrLf & _
            "                                <td style=""width: 440px;"">Setting</td>" & vbCrLf & _
            "                                <td style=""width: 200px;"">Value</td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
            "                            <tr>" & vbCrLf & _
            "                                <td style=""text-align: center;"">E1</td>" & vbCrLf & _
            "                                <td>" & vbCrLf & _
            "                                    <div class=""SettingDescription"">When creating new Shared Password Lists, base the settings on the following Template's settings</div>" & vbCrLf & _
            "                                    <i></i>" & vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                                <td>" & vbCrLf & _
            "                                    "

        ' Literal, so the last trace argument is True.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62317, 1071, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control335() As Global.Telerik.Web.UI.RadComboBoxItem
        ' An "Ignore" entry whose Value differs from the "True" and "False" used by the Yes/No
        ' lists on the other tabs. It is skinned before Text and Value are set, so the assignments
        ' win.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl1.ApplyStyleSheetSkin(Me)

        ctrl1.Text = "Ignore"
        ctrl1.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 63641, 50, False})

        Return ctrl1
    End Function
End Class
End Namespace
