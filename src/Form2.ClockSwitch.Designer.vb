Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.lbl55.Name = "lbl55"
        Me.lbl54.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl54, "lbl54")
        Me.lbl54.ForeColor = System.Drawing.Color.Maroon
        Me.lbl54.Name = "lbl54"
        Me.lbl53.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl53, "lbl53")
        Me.lbl53.ForeColor = System.Drawing.Color.Maroon
        Me.lbl53.Name = "lbl53"
        Me.lbl52.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl52, "lbl52")
        Me.lbl52.ForeColor = System.Drawing.Color.Maroon
        Me.lbl52.Name = "lbl52"
        Me.lbl51.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl51, "lbl51")
        Me.lbl51.ForeColor = System.Drawing.Color.Maroon
        Me.lbl51.Name = "lbl51"
        Me.Label105.BackColor = System.Drawing.Color.Gainsboro
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Name = "Label105"
        Me.Label125.BackColor = System.Drawing.Color.Gainsboro
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Name = "Label125"
        Me.Label126.BackColor = System.Drawing.Color.Gainsboro
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Name = "Label126"
        Me.Label127.BackColor = System.Drawing.Color.Gainsboro
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Name = "Label127"
        Me.Label146.BackColor = System.Drawing.Color.Gainsboro
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Name = "Label146"
        Me.lbl50.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl50, "lbl50")
        Me.lbl50.ForeColor = System.Drawing.Color.Maroon
        Me.lbl50.Name = "lbl50"
        Me.Label150.BackColor = System.Drawing.Color.Gainsboro
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Name = "Label150"
        Me.lbl49.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl49, "lbl49")
        Me.lbl49.ForeColor = System.Drawing.Color.Maroon
        Me.lbl49.Name = "lbl49"
        Me.lbl48.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl48, "lbl48")
        Me.lbl48.ForeColor = System.Drawing.Color.Maroon
        Me.lbl48.Name = "lbl48"
        Me.lbl47.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl47, "lbl47")
        Me.lbl47.ForeColor = System.Drawing.Color.Maroon
        Me.lbl47.Name = "lbl47"
        Me.Label160.BackColor = System.Drawing.Color.Gainsboro
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Name = "Label160"
        Me.Label165.BackColor = System.Drawing.Color.Gainsboro
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Name = "Label165"
        Me.Label174.BackColor = System.Drawing.Color.Gainsboro
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Name = "Label174"
        Me.lbl46.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl46, "lbl46")
        Me.lbl46.ForeColor = System.Drawing.Color.Maroon
        Me.lbl46.Name = "lbl46"
        Me.Label176.BackColor = System.Drawing.Color.Gainsboro
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Name = "Label176"
        Me.lbl45.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl45, "lbl45")
        Me.lbl45.ForeColor = System.Drawing.Color.Maroon
        Me.lbl45.Name = "lbl45"
        Me.lbl44.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl44, "lbl44")
        Me.lbl44.ForeColor = System.Drawing.Color.Maroon
        Me.lbl44.Name = "lbl44"
        Me.lbl43.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl43, "lbl43")
        Me.lbl43.ForeColor = System.Drawing.Color.Maroon
        Me.lbl43.Name = "lbl43"
        Me.lbl42.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl42, "lbl42")
        Me.lbl42.ForeColor = System.Drawing.Color.Maroon
        Me.lbl42.Name = "lbl42"
        Me.lbl41.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl41, "lbl41")
        Me.lbl41.ForeColor = System.Drawing.Color.Maroon
        Me.lbl41.Name = "lbl41"
        Me.Label91.BackColor = System.Drawing.Color.Gainsboro
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Name = "Label91"
        Me.Label101.BackColor = System.Drawing.Color.Gainsboro
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Name = "Label101"
        Me.Label102.BackColor = System.Drawing.Color.Gainsboro
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Name = "Label102"
        Me.Label103.BackColor = System.Drawing.Color.Gainsboro
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Name = "Label103"
        Me.Label104.BackColor = System.Drawing.Color.Gainsboro
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Name = "Label104"
        Me.lbl40.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl40, "lbl40")
        Me.lbl40.ForeColor = System.Drawing.Color.Maroon
        Me.lbl40.Name = "lbl40"
        Me.Label115.BackColor = System.Drawing.Color.Gainsboro
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Name = "Label115"
        Me.lbl39.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl39, "lbl39")
        Me.lbl39.ForeColor = System.Drawing.Color.Maroon
        Me.lbl39.Name = "lbl39"
        Me.lbl38.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl38, "lbl38")
        Me.lbl38.ForeColor = System.Drawing.Color.Maroon
        Me.lbl38.Name = "lbl38"
        Me.lbl37.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl37, "lbl37")
        Me.lbl37.ForeColor = System.Drawing.Color.Maroon
        Me.lbl37.Name = "lbl37"
        Me.Label128.BackColor = System.Drawing.Color.Gainsboro
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Name = "Label128"
        Me.Label129.BackColor = System.Drawing.Color.Gainsboro
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Name = "Label129"
        Me.Label139.BackColor = System.Drawing.Color.Gainsboro
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Name = "Label139"
        Me.lbl36.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl36, "lbl36")
        Me.lbl36.ForeColor = System.Drawing.Color.Maroon
        Me.lbl36.Name = "lbl36"
        Me.lbl35.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl35, "lbl35")
        Me.lbl35.ForeColor = System.Drawing.Color.Maroon
        Me.lbl35.Name = "lbl35"
        Me.lbl34.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl34, "lbl34")
        Me.lbl34.ForeColor = System.Drawing.Color.Maroon
        Me.lbl34.Name = "lbl34"
        Me.lbl33.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl33, "lbl33")
        Me.lbl33.ForeColor = System.Drawing.Color.Maroon
        Me.lbl33.Name = "lbl33"
        Me.lbl32.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl32, "lbl32")
        Me.lbl32.ForeColor = System.Drawing.Color.Maroon
        Me.lbl32.Name = "lbl32"
        Me.Label130.BackColor = System.Drawing.Color.Gainsboro
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Name = "Label130"
        Me.Label131.BackColor = System.Drawing.Color.Gainsboro
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Name = "Label131"
        Me.Label132.BackColor = System.Drawing.Color.Gainsboro
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Name = "Label132"
        Me.Label133.BackColor = System.Drawing.Color.Gainsboro
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Name = "Label133"
        Me.Label134.BackColor = System.Drawing.Color.Gainsboro
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Name = "Label134"
        Me.lbl31.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl31, "lbl31")
        Me.lbl31.ForeColor = System.Drawing.Color.Maroon
        Me.lbl31.Name = "lbl31"
        Me.Label145.BackColor = System.Drawing.Color.Gainsboro
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Name = "Label145"
        Me.lbl30.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl30, "lbl30")
        Me.lbl30.ForeColor = System.Drawing.Color.Maroon
        Me.lbl30.Name = "lbl30"
        Me.lbl29.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl29, "lbl29")
        Me.lbl29.ForeColor = System.Drawing.Color.Maroon
        Me.lbl29.Name = "lbl29"
        Me.lbl28.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl28, "lbl28")
        Me.lbl28.ForeColor = System.Drawing.Color.Maroon
        Me.lbl28.Name = "lbl28"
        Me.lbl27.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl27, "lbl27")
        Me.lbl27.ForeColor = System.Drawing.Color.Maroon
        Me.lbl27.Name = "lbl27"
        Me.lbl26.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl26, "lbl26")
        Me.lbl26.ForeColor = System.Drawing.Color.Maroon
        Me.lbl26.Name = "lbl26"
        Me.Label153.BackColor = System.Drawing.Color.Gainsboro
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        Me.Label154.BackColor = System.Drawing.Color.Gainsboro
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        Me.Label155.BackColor = System.Drawing.Color.Gainsboro
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        Me.Label156.BackColor = System.Drawing.Color.Gainsboro
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Name = "Label156"
        Me.Label157.BackColor = System.Drawing.Color.Gainsboro
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Name = "Label157"
        Me.lbl25.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl25, "lbl25")
        Me.lbl25.ForeColor = System.Drawing.Color.Maroon
        Me.lbl25.Name = "lbl25"
        Me.Label159.BackColor = System.Drawing.Color.Gainsboro
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Name = "Label159"
        Me.lbl24.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl24, "lbl24")
        Me.lbl24.ForeColor = System.Drawing.Color.Maroon
        Me.lbl24.Name = "lbl24"
        Me.lbl23.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl23, "lbl23")
        Me.lbl23.ForeColor = System.Drawing.Color.Maroon
        Me.lbl23.Name = "lbl23"
        Me.lbl22.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl22, "lbl22")
        Me.lbl22.ForeColor = System.Drawing.Color.Maroon
        Me.lbl22.Name = "lbl22"
        Me.lbl21.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl21, "lbl21")
        Me.lbl21.ForeColor = System.Drawing.Color.Maroon
        Me.lbl21.Name = "lbl21"
        Me.lbl20.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl20, "lbl20")
        Me.lbl20.ForeColor = System.Drawing.Color.Maroon
        Me.lbl20.Name = "lbl20"
        Me.Label81.BackColor = System.Drawing.Color.Gainsboro
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Name = "Label81"
        Me.Label83.BackColor = System.Drawing.Color.Gainsboro
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Name = "Label83"
        Me.Label84.BackColor = System.Drawing.Color.Gainsboro
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Name = "Label84"
        Me.Label85.BackColor = System.Drawing.Color.Gainsboro
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Name = "Label85"
        Me.Label86.BackColor = System.Drawing.Color.Gainsboro
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Name = "Label86"
        Me.lbl19.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl19, "lbl19")
        Me.lbl19.ForeColor = System.Drawing.Color.Maroon
        Me.lbl19.Name = "lbl19"
        Me.Label100.BackColor = System.Drawing.Color.Gainsboro
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Name = "Label100"
        Me.lbl18.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl18, "lbl18")
        Me.lbl18.ForeColor = System.Drawing.Color.Maroon
        Me.lbl18.Name = "lbl18"
        Me.lbl17.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl17, "lbl17")
        Me.lbl17.ForeColor = System.Drawing.Color.Maroon
        Me.lbl17.Name = "lbl17"
        Me.lbl16.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl16, "lbl16")
        Me.lbl16.ForeColor = System.Drawing.Color.Maroon
        Me.lbl16.Name = "lbl16"
        Me.lbl15.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl15, "lbl15")
        Me.lbl15.ForeColor = System.Drawing.Color.Maroon
        Me.lbl15.Name = "lbl15"
        Me.lbl14.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl14, "lbl14")
        Me.lbl14.ForeColor = System.Drawing.Color.Maroon
        Me.lbl14.Name = "lbl14"
        Me.Label106.BackColor = System.Drawing.Color.Gainsboro
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Name = "Label106"
        Me.Label107.BackColor = System.Drawing.Color.Gainsboro
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Name = "Label107"
        Me.Label108.BackColor = System.Drawing.Color.Gainsboro
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Name = "Label108"
        Me.Label109.BackColor = System.Drawing.Color.Gainsboro
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Name = "Label109"
        Me.Label110.BackColor = System.Drawing.Color.Gainsboro
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Name = "Label110"
        Me.lbl13.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl13, "lbl13")
        Me.lbl13.ForeColor = System.Drawing.Color.Maroon
        Me.lbl13.Name = "lbl13"
        Me.Label124.BackColor = System.Drawing.Color.Gainsboro
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Name = "Label124"
        Me.lbl12.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl12, "lbl12")
        Me.lbl12.ForeColor = System.Drawing.Color.Maroon
        Me.lbl12.Name = "lbl12"
        Me.lbl11.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl11, "lbl11")
        Me.lbl11.ForeColor = System.Drawing.Color.Maroon
        Me.lbl11.Name = "lbl11"
        Me.lbl10.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl10, "lbl10")
        Me.lbl10.ForeColor = System.Drawing.Color.Maroon
        Me.lbl10.Name = "lbl10"
        Me.lbl9.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl9, "lbl9")
        Me.lbl9.ForeColor = System.Drawing.Color.Maroon
        Me.lbl9.Name = "lbl9"
        Me.lbl8.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl8, "lbl8")
        Me.lbl8.ForeColor = System.Drawing.Color.Maroon
        Me.lbl8.Name = "lbl8"
        Me.Label76.BackColor = System.Drawing.Color.Gainsboro
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Name = "Label76"
        Me.Label77.BackColor = System.Drawing.Color.Gainsboro
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Name = "Label77"
        Me.Label78.BackColor = System.Drawing.Color.Gainsboro
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Name = "Label78"
        Me.Label79.BackColor = System.Drawing.Color.Gainsboro
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Name = "Label79"
        Me.Label80.BackColor = System.Drawing.Color.Gainsboro
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Name = "Label80"
        Me.lbl7.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl7, "lbl7")
        Me.lbl7.ForeColor = System.Drawing.Color.Maroon
        Me.lbl7.Name = "lbl7"
        Me.Label82.BackColor = System.Drawing.Color.Gainsboro
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Name = "Label82"
        Me.lbl6.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl6, "lbl6")
        Me.lbl6.ForeColor = System.Drawing.Color.Maroon
        Me.lbl6.Name = "lbl6"
        Me.lbl5.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl5, "lbl5")
        Me.lbl5.ForeColor = System.Drawing.Color.Maroon
        Me.lbl5.Name = "lbl5"
        Me.lbl4.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl4, "lbl4")
        Me.lbl4.ForeColor = System.Drawing.Color.Maroon
        Me.lbl4.Name = "lbl4"
        Me.lbl3.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl3, "lbl3")
        Me.lbl3.ForeColor = System.Drawing.Color.Maroon
        Me.lbl3.Name = "lbl3"
        Me.Label23.BackColor = System.Drawing.Color.Gainsboro
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        Me.Label22.BackColor = System.Drawing.Color.Gainsboro
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Name = "Label22"
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Name = "Label20"
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        Me.lbl1.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl1, "lbl1")
        Me.lbl1.ForeColor = System.Drawing.Color.Maroon
        Me.lbl1.Name = "lbl1"
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Name = "Label18"
        Me.Label16.BackColor = System.Drawing.Color.Gainsboro
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Name = "Label16"
        Me.Label28.BackColor = System.Drawing.Color.Gainsboro
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Name = "Label28"
        Me.Label193.BackColor = System.Drawing.Color.Gainsboro
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Name = "Label193"
        Me.Label97.BackColor = System.Drawing.Color.Gainsboro
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Name = "Label97"
        Me.L3.BackColor = System.Drawing.Color.Gainsboro
        Me.L3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L3, "L3")
        Me.L3.ForeColor = System.Drawing.Color.Maroon
        Me.L3.Name = "L3"
        Me.L144.BackColor = System.Drawing.Color.Gainsboro
        Me.L144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L144, "L144")
        Me.L144.ForeColor = System.Drawing.Color.Maroon
        Me.L144.Name = "L144"
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.ForeColor = System.Drawing.Color.Snow
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = False
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Snow
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = False
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Snow
        Me.Label13.Name = "Label13"
        Me.L143.BackColor = System.Drawing.Color.Gainsboro
        Me.L143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L143, "L143")
        Me.L143.ForeColor = System.Drawing.Color.Maroon
        Me.L143.Name = "L143"
        Me.Label149.BackColor = System.Drawing.Color.Gainsboro
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Name = "Label149"
        Me.L142.BackColor = System.Drawing.Color.Gainsboro
        Me.L142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L142, "L142")
        Me.L142.ForeColor = System.Drawing.Color.Maroon
        Me.L142.Name = "L142"
        Me.L141.BackColor = System.Drawing.Color.Gainsboro
        Me.L141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L141, "L141")
        Me.L141.ForeColor = System.Drawing.Color.Maroon
        Me.L141.Name = "L141"
        Me.L140.BackColor = System.Drawing.Color.Gainsboro
        Me.L140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L140, "L140")
        Me.L140.ForeColor = System.Drawing.Color.Maroon
        Me.L140.Name = "L140"
        Me.L139.BackColor = System.Drawing.Color.Gainsboro
        Me.L139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L139, "L139")
        Me.L139.ForeColor = System.Drawing.Color.Maroon
        Me.L139.Name = "L139"
        Me.L138.BackColor = System.Drawing.Color.Gainsboro
        Me.L138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L138, "L138")
        Me.L138.ForeColor = System.Drawing.Color.Maroon
        Me.L138.Name = "L138"
        Me.L137.BackColor = System.Drawing.Color.Gainsboro
        Me.L137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L137, "L137")
        Me.L137.ForeColor = System.Drawing.Color.Maroon
        Me.L137.Name = "L137"
        Me.L136.BackColor = System.Drawing.Color.Gainsboro
        Me.L136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L136, "L136")
        Me.L136.ForeColor = System.Drawing.Color.Maroon
        Me.L136.Name = "L136"
        Me.L135.BackColor = System.Drawing.Color.Gainsboro
        Me.L135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L135, "L135")
        Me.L135.ForeColor = System.Drawing.Color.Maroon
        Me.L135.Name = "L135"
        Me.L134.BackColor = System.Drawing.Color.Gainsboro
        Me.L134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L134, "L134")
        Me.L134.ForeColor = System.Drawing.Color.Maroon
        Me.L134.Name = "L134"
        Me.L133.BackColor = System.Drawing.Color.Gainsboro
        Me.L133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L133, "L133")
        Me.L133.ForeColor = System.Drawing.Color.Maroon
        Me.L133.Name = "L133"
        Me.L132.BackColor = System.Drawing.Color.Gainsboro
        Me.L132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L132, "L132")
        Me.L132.ForeColor = System.Drawing.Color.Maroon
        Me.L132.Name = "L132"
        Me.Label161.BackColor = System.Drawing.Color.Gainsboro
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Name = "Label161"
        Me.Label162.BackColor = System.Drawing.Color.Gainsboro
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Name = "Label162"
        Me.Label163.BackColor = System.Drawing.Color.Gainsboro
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Name = "Label163"
        Me.Label164.BackColor = System.Drawing.Color.Gainsboro
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Name = "Label164"
        Me.L131.BackColor = System.Drawing.Color.Gainsboro
        Me.L131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L131, "L131")
        Me.L131.ForeColor = System.Drawing.Color.Maroon
        Me.L131.Name = "L131"
        Me.Label166.BackColor = System.Drawing.Color.Gainsboro
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Name = "Label166"
        Me.Label167.BackColor = System.Drawing.Color.Gainsboro
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Name = "Label167"
        Me.Label168.BackColor = System.Drawing.Color.Gainsboro
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Name = "Label168"
        Me.Label169.BackColor = System.Drawing.Color.Gainsboro
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Name = "Label169"
        Me.Label170.BackColor = System.Drawing.Color.Gainsboro
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Name = "Label170"
        Me.Label171.BackColor = System.Drawing.Color.Gainsboro
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Name = "Label171"
        Me.Label172.BackColor = System.Drawing.Color.Gainsboro
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Name = "Label172"
        Me.Label173.BackColor = System.Drawing.Color.Gainsboro
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Name = "Label173"
        Me.L130.BackColor = System.Drawing.Color.Gainsboro
        Me.L130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L130, "L130")
        Me.L130.ForeColor = System.Drawing.Color.Maroon
        Me.L130.Name = "L130"
        Me.L129.BackColor = System.Drawing.Color.Gainsboro
        Me.L129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L129, "L129")
        Me.L129.ForeColor = System.Drawing.Color.Maroon
        Me.L129.Name = "L129"
        Me.L128.BackColor = System.Drawing.Color.Gainsboro
        Me.L128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L128, "L128")
        Me.L128.ForeColor = System.Drawing.Color.Maroon
        Me.L128.Name = "L128"
        Me.L127.BackColor = System.Drawing.Color.Gainsboro
        Me.L127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L127, "L127")
        Me.L127.ForeColor = System.Drawing.Color.Maroon
        Me.L127.Name = "L127"
        Me.L126.BackColor = System.Drawing.Color.Gainsboro
        Me.L126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L126, "L126")
        Me.L126.ForeColor = System.Drawing.Color.Maroon
        Me.L126.Name = "L126"
        Me.L125.BackColor = System.Drawing.Color.Gainsboro
        Me.L125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L125, "L125")
        Me.L125.ForeColor = System.Drawing.Color.Maroon
        Me.L125.Name = "L125"
        Me.L124.BackColor = System.Drawing.Color.Gainsboro
        Me.L124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L124, "L124")
        Me.L124.ForeColor = System.Drawing.Color.Maroon
        Me.L124.Name = "L124"
        Me.L123.BackColor = System.Drawing.Color.Gainsboro
        Me.L123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L123, "L123")
        Me.L123.ForeColor = System.Drawing.Color.Maroon
        Me.L123.Name = "L123"
        Me.L122.BackColor = System.Drawing.Color.Gainsboro
        Me.L122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L122, "L122")
        Me.L122.ForeColor = System.Drawing.Color.Maroon
        Me.L122.Name = "L122"
        Me.L121.BackColor = System.Drawing.Color.Gainsboro
        Me.L121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L121, "L121")
        Me.L121.ForeColor = System.Drawing.Color.Maroon
        Me.L121.Name = "L121"
        Me.L120.BackColor = System.Drawing.Color.Gainsboro
        Me.L120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L120, "L120")
        Me.L120.ForeColor = System.Drawing.Color.Maroon
        Me.L120.Name = "L120"
        Me.Label185.BackColor = System.Drawing.Color.Gainsboro
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Name = "Label185"
        Me.Label186.BackColor = System.Drawing.Color.Gainsboro
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Name = "Label186"
        Me.Label187.BackColor = System.Drawing.Color.Gainsboro
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Name = "Label187"
        Me.Label188.BackColor = System.Drawing.Color.Gainsboro
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Name = "Label188"
        Me.L119.BackColor = System.Drawing.Color.Gainsboro
        Me.L119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L119, "L119")
        Me.L119.ForeColor = System.Drawing.Color.Maroon
        Me.L119.Name = "L119"
        Me.Label190.BackColor = System.Drawing.Color.Gainsboro
        Me.Label190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Name = "Label190"
        Me.Label191.BackColor = System.Drawing.Color.Gainsboro
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Name = "Label191"
        Me.Label192.BackColor = System.Drawing.Color.Gainsboro
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Name = "Label192"
        Me.Label194.BackColor = System.Drawing.Color.Gainsboro
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Name = "Label194"
        Me.Label195.BackColor = System.Drawing.Color.Gainsboro
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Name = "Label195"
        Me.Label196.BackColor = System.Drawing.Color.Gainsboro
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Name = "Label196"
        Me.Label197.BackColor = System.Drawing.Color.Gainsboro
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Name = "Label197"
        Me.L118.BackColor = System.Drawing.Color.Gainsboro
        Me.L118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L118, "L118")
        Me.L118.ForeColor = System.Drawing.Color.Maroon
        Me.L118.Name = "L118"
        Me.L117.BackColor = System.Drawing.Color.Gainsboro
        Me.L117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L117, "L117")
        Me.L117.ForeColor = System.Drawing.Color.Maroon
        Me.L117.Name = "L117"
        Me.L116.BackColor = System.Drawing.Color.Gainsboro
        Me.L116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L116, "L116")
        Me.L116.ForeColor = System.Drawing.Color.Maroon
        Me.L116.Name = "L116"
        Me.L115.BackColor = System.Drawing.Color.Gainsboro
        Me.L115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L115, "L115")
        Me.L115.ForeColor = System.Drawing.Color.Maroon
        Me.L115.Name = "L115"
        Me.L114.BackColor = System.Drawing.Color.Gainsboro
        Me.L114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L114, "L114")
        Me.L114.ForeColor = System.Drawing.Color.Maroon
        Me.L114.Name = "L114"
        Me.L113.BackColor = System.Drawing.Color.Gainsboro
        Me.L113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L113, "L113")
        Me.L113.ForeColor = System.Drawing.Color.Maroon
        Me.L113.Name = "L113"
        Me.L112.BackColor = System.Drawing.Color.Gainsboro
        Me.L112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L112, "L112")
        Me.L112.ForeColor = System.Drawing.Color.Maroon
        Me.L112.Name = "L112"
        Me.L111.BackColor = System.Drawing.Color.Gainsboro
        Me.L111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L111, "L111")
        Me.L111.ForeColor = System.Drawing.Color.Maroon
        Me.L111.Name = "L111"
        Me.L110.BackColor = System.Drawing.Color.Gainsboro
        Me.L110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L110, "L110")
        Me.L110.ForeColor = System.Drawing.Color.Maroon
        Me.L110.Name = "L110"
        Me.L109.BackColor = System.Drawing.Color.Gainsboro
        Me.L109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L109, "L109")
        Me.L109.ForeColor = System.Drawing.Color.Maroon
        Me.L109.Name = "L109"
        Me.L108.BackColor = System.Drawing.Color.Gainsboro
        Me.L108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L108, "L108")
        Me.L108.ForeColor = System.Drawing.Color.Maroon
        Me.L108.Name = "L108"
        Me.Label209.BackColor = System.Drawing.Color.Gainsboro
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Name = "Label209"
        Me.Label210.BackColor = System.Drawing.Color.Gainsboro
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Name = "Label210"
        Me.Label211.BackColor = System.Drawing.Color.Gainsboro
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Name = "Label211"
        Me.Label212.BackColor = System.Drawing.Color.Gainsboro
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Name = "Label212"
        Me.L107.BackColor = System.Drawing.Color.Gainsboro
        Me.L107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L107, "L107")
        Me.L107.ForeColor = System.Drawing.Color.Maroon
        Me.L107.Name = "L107"
        Me.Label214.BackColor = System.Drawing.Color.Gainsboro
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Name = "Label214"
        Me.Label215.BackColor = System.Drawing.Color.Gainsboro
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Name = "Label215"
        Me.Label216.BackColor = System.Drawing.Color.Gainsboro
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Name = "Label216"
        Me.Label217.BackColor = System.Drawing.Color.Gainsboro
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Name = "Label217"
        Me.Label218.BackColor = System.Drawing.Color.Gainsboro
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Name = "Label218"
        Me.Label219.BackColor = System.Drawing.Color.Gainsboro
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Name = "Label219"
        Me.Label220.BackColor = System.Drawing.Color.Gainsboro
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Name = "Label220"
        Me.Label221.BackColor = System.Drawing.Color.Gainsboro
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Name = "Label221"
        Me.L106.BackColor = System.Drawing.Color.Gainsboro
        Me.L106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L106, "L106")
        Me.L106.ForeColor = System.Drawing.Color.Maroon
        Me.L106.Name = "L106"
        Me.L105.BackColor = System.Drawing.Color.Gainsboro
        Me.L105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L105, "L105")
        Me.L105.ForeColor = System.Drawing.Color.Maroon
        Me.L105.Name = "L105"
        Me.L104.BackColor = System.Drawing.Color.Gainsboro
        Me.L104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L104, "L104")
        Me.L104.ForeColor = System.Drawing.Color.Maroon
        Me.L104.Name = "L104"
        Me.L103.BackColor = System.Drawing.Color.Gainsboro
        Me.L103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L103, "L103")
        Me.L103.ForeColor = System.Drawing.Color.Maroon
        Me.L103.Name = "L103"
        Me.L102.BackColor = System.Drawing.Color.Gainsboro
        Me.L102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L102, "L102")
        Me.L102.ForeColor = System.Drawing.Color.Maroon
        Me.L102.Name = "L102"
        Me.L101.BackColor = System.Drawing.Color.Gainsboro
        Me.L101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L101, "L101")
        Me.L101.ForeColor = System.Drawing.Color.Maroon
        Me.L101.Name = "L101"
        Me.L100.BackColor = System.Drawing.Color.Gainsboro
        Me.L100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L100, "L100")
        Me.L100.ForeColor = System.Drawing.Color.Maroon
        Me.L100.Name = "L100"
        Me.L99.BackColor = System.Drawing.Color.Gainsboro
        Me.L99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L99, "L99")
        Me.L99.ForeColor = System.Drawing.Color.Maroon
        Me.L99.Name = "L99"
        Me.L98.BackColor = System.Drawing.Color.Gainsboro
        Me.L98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L98, "L98")
        Me.L98.ForeColor = System.Drawing.Color.Maroon
        Me.L98.Name = "L98"
        Me.L97.BackColor = System.Drawing.Color.Gainsboro
        Me.L97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L97, "L97")
        Me.L97.ForeColor = System.Drawing.Color.Maroon
        Me.L97.Name = "L97"
        Me.Label233.BackColor = System.Drawing.Color.Gainsboro
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Name = "Label233"
        Me.Label234.BackColor = System.Drawing.Color.Gainsboro
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.Name = "Label234"
        Me.Label235.BackColor = System.Drawing.Color.Gainsboro
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.Color.Black
        Me.Label235.Name = "Label235"
        Me.Label236.BackColor = System.Drawing.Color.Gainsboro
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Name = "Label236"
        Me.Label238.BackColor = System.Drawing.Color.Gainsboro
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.Name = "Label238"
        Me.Label239.BackColor = System.Drawing.Color.Gainsboro
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.ForeColor = System.Drawing.Color.Black
        Me.Label239.Name = "Label239"
        Me.Label240.BackColor = System.Drawing.Color.Gainsboro
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Name = "Label240"
        Me.Label241.BackColor = System.Drawing.Color.Gainsboro
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.ForeColor = System.Drawing.Color.Black
        Me.Label241.Name = "Label241"
        Me.Label242.BackColor = System.Drawing.Color.Gainsboro
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.Color.Black
        Me.Label242.Name = "Label242"
        Me.Label245.BackColor = System.Drawing.Color.Gainsboro
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.Name = "Label245"
        Me.L96.BackColor = System.Drawing.Color.Gainsboro
        Me.L96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L96, "L96")
        Me.L96.ForeColor = System.Drawing.Color.Maroon
        Me.L96.Name = "L96"
        Me.Label15.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        Me.L95.BackColor = System.Drawing.Color.Gainsboro
        Me.L95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L95, "L95")
        Me.L95.ForeColor = System.Drawing.Color.Maroon
        Me.L95.Name = "L95"
        Me.L94.BackColor = System.Drawing.Color.Gainsboro
        Me.L94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L94, "L94")
        Me.L94.ForeColor = System.Drawing.Color.Maroon
        Me.L94.Name = "L94"
        Me.L93.BackColor = System.Drawing.Color.Gainsboro
        Me.L93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L93, "L93")
        Me.L93.ForeColor = System.Drawing.Color.Maroon
        Me.L93.Name = "L93"
        Me.L92.BackColor = System.Drawing.Color.Gainsboro
        Me.L92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L92, "L92")
        Me.L92.ForeColor = System.Drawing.Color.Maroon
        Me.L92.Name = "L92"
        Me.L91.BackColor = System.Drawing.Color.Gainsboro
        Me.L91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L91, "L91")
        Me.L91.ForeColor = System.Drawing.Color.Maroon
        Me.L91.Name = "L91"
        Me.L90.BackColor = System.Drawing.Color.Gainsboro
        Me.L90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L90, "L90")
        Me.L90.ForeColor = System.Drawing.Color.Maroon
        Me.L90.Name = "L90"
        Me.L89.BackColor = System.Drawing.Color.Gainsboro
        Me.L89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L89, "L89")
        Me.L89.ForeColor = System.Drawing.Color.Maroon
        Me.L89.Name = "L89"
        Me.L88.BackColor = System.Drawing.Color.Gainsboro
        Me.L88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L88, "L88")
        Me.L88.ForeColor = System.Drawing.Color.Maroon
        Me.L88.Name = "L88"
        Me.L87.BackColor = System.Drawing.Color.Gainsboro
        Me.L87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L87, "L87")
        Me.L87.ForeColor = System.Drawing.Color.Maroon
        Me.L87.Name = "L87"
        Me.L86.BackColor = System.Drawing.Color.Gainsboro
        Me.L86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L86, "L86")
        Me.L86.ForeColor = System.Drawing.Color.Maroon

    End Sub

End Class
