Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.L86.Name = "L86"
        Me.L85.BackColor = System.Drawing.Color.Gainsboro
        Me.L85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L85, "L85")
        Me.L85.ForeColor = System.Drawing.Color.Maroon
        Me.L85.Name = "L85"
        Me.Label63.BackColor = System.Drawing.Color.Gainsboro
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Name = "Label63"
        Me.Label64.BackColor = System.Drawing.Color.Gainsboro
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Name = "Label64"
        Me.Label65.BackColor = System.Drawing.Color.Gainsboro
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Name = "Label65"
        Me.Label66.BackColor = System.Drawing.Color.Gainsboro
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        Me.L84.BackColor = System.Drawing.Color.Gainsboro
        Me.L84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L84, "L84")
        Me.L84.ForeColor = System.Drawing.Color.Maroon
        Me.L84.Name = "L84"
        Me.Label68.BackColor = System.Drawing.Color.Gainsboro
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Name = "Label68"
        Me.Label69.BackColor = System.Drawing.Color.Gainsboro
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Name = "Label69"
        Me.Label70.BackColor = System.Drawing.Color.Gainsboro
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Name = "Label70"
        Me.Label71.BackColor = System.Drawing.Color.Gainsboro
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        Me.Label72.BackColor = System.Drawing.Color.Gainsboro
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        Me.Label73.BackColor = System.Drawing.Color.Gainsboro
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Name = "Label73"
        Me.Label74.BackColor = System.Drawing.Color.Gainsboro
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Name = "Label74"
        Me.Label75.BackColor = System.Drawing.Color.Gainsboro
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Name = "Label75"
        Me.L83.BackColor = System.Drawing.Color.Gainsboro
        Me.L83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L83, "L83")
        Me.L83.ForeColor = System.Drawing.Color.Maroon
        Me.L83.Name = "L83"
        Me.L82.BackColor = System.Drawing.Color.Gainsboro
        Me.L82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L82, "L82")
        Me.L82.ForeColor = System.Drawing.Color.Maroon
        Me.L82.Name = "L82"
        Me.L81.BackColor = System.Drawing.Color.Gainsboro
        Me.L81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L81, "L81")
        Me.L81.ForeColor = System.Drawing.Color.Maroon
        Me.L81.Name = "L81"
        Me.L80.BackColor = System.Drawing.Color.Gainsboro
        Me.L80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L80, "L80")
        Me.L80.ForeColor = System.Drawing.Color.Maroon
        Me.L80.Name = "L80"
        Me.L79.BackColor = System.Drawing.Color.Gainsboro
        Me.L79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L79, "L79")
        Me.L79.ForeColor = System.Drawing.Color.Maroon
        Me.L79.Name = "L79"
        Me.L78.BackColor = System.Drawing.Color.Gainsboro
        Me.L78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L78, "L78")
        Me.L78.ForeColor = System.Drawing.Color.Maroon
        Me.L78.Name = "L78"
        Me.L77.BackColor = System.Drawing.Color.Gainsboro
        Me.L77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L77, "L77")
        Me.L77.ForeColor = System.Drawing.Color.Maroon
        Me.L77.Name = "L77"
        Me.L76.BackColor = System.Drawing.Color.Gainsboro
        Me.L76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L76, "L76")
        Me.L76.ForeColor = System.Drawing.Color.Maroon
        Me.L76.Name = "L76"
        Me.L75.BackColor = System.Drawing.Color.Gainsboro
        Me.L75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L75, "L75")
        Me.L75.ForeColor = System.Drawing.Color.Maroon
        Me.L75.Name = "L75"
        Me.L74.BackColor = System.Drawing.Color.Gainsboro
        Me.L74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L74, "L74")
        Me.L74.ForeColor = System.Drawing.Color.Maroon
        Me.L74.Name = "L74"
        Me.L73.BackColor = System.Drawing.Color.Gainsboro
        Me.L73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L73, "L73")
        Me.L73.ForeColor = System.Drawing.Color.Maroon
        Me.L73.Name = "L73"
        Me.Label87.BackColor = System.Drawing.Color.Gainsboro
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Name = "Label87"
        Me.Label88.BackColor = System.Drawing.Color.Gainsboro
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Name = "Label88"
        Me.Label89.BackColor = System.Drawing.Color.Gainsboro
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Name = "Label89"
        Me.Label90.BackColor = System.Drawing.Color.Gainsboro
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Name = "Label90"
        Me.L72.BackColor = System.Drawing.Color.Gainsboro
        Me.L72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L72, "L72")
        Me.L72.ForeColor = System.Drawing.Color.Maroon
        Me.L72.Name = "L72"
        Me.Label92.BackColor = System.Drawing.Color.Gainsboro
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Name = "Label92"
        Me.Label93.BackColor = System.Drawing.Color.Gainsboro
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Name = "Label93"
        Me.Label94.BackColor = System.Drawing.Color.Gainsboro
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        Me.Label95.BackColor = System.Drawing.Color.Gainsboro
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        Me.Label96.BackColor = System.Drawing.Color.Gainsboro
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Name = "Label96"
        Me.Label98.BackColor = System.Drawing.Color.Gainsboro
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Name = "Label98"
        Me.Label99.BackColor = System.Drawing.Color.Gainsboro
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Name = "Label99"
        Me.L71.BackColor = System.Drawing.Color.Gainsboro
        Me.L71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L71, "L71")
        Me.L71.ForeColor = System.Drawing.Color.Maroon
        Me.L71.Name = "L71"
        Me.L70.BackColor = System.Drawing.Color.Gainsboro
        Me.L70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L70, "L70")
        Me.L70.ForeColor = System.Drawing.Color.Maroon
        Me.L70.Name = "L70"
        Me.L69.BackColor = System.Drawing.Color.Gainsboro
        Me.L69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L69, "L69")
        Me.L69.ForeColor = System.Drawing.Color.Maroon
        Me.L69.Name = "L69"
        Me.L68.BackColor = System.Drawing.Color.Gainsboro
        Me.L68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L68, "L68")
        Me.L68.ForeColor = System.Drawing.Color.Maroon
        Me.L68.Name = "L68"
        Me.L67.BackColor = System.Drawing.Color.Gainsboro
        Me.L67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L67, "L67")
        Me.L67.ForeColor = System.Drawing.Color.Maroon
        Me.L67.Name = "L67"
        Me.L66.BackColor = System.Drawing.Color.Gainsboro
        Me.L66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L66, "L66")
        Me.L66.ForeColor = System.Drawing.Color.Maroon
        Me.L66.Name = "L66"
        Me.L65.BackColor = System.Drawing.Color.Gainsboro
        Me.L65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L65, "L65")
        Me.L65.ForeColor = System.Drawing.Color.Maroon
        Me.L65.Name = "L65"
        Me.L64.BackColor = System.Drawing.Color.Gainsboro
        Me.L64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L64, "L64")
        Me.L64.ForeColor = System.Drawing.Color.Maroon
        Me.L64.Name = "L64"
        Me.L63.BackColor = System.Drawing.Color.Gainsboro
        Me.L63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L63, "L63")
        Me.L63.ForeColor = System.Drawing.Color.Maroon
        Me.L63.Name = "L63"
        Me.L62.BackColor = System.Drawing.Color.Gainsboro
        Me.L62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L62, "L62")
        Me.L62.ForeColor = System.Drawing.Color.Maroon
        Me.L62.Name = "L62"
        Me.L61.BackColor = System.Drawing.Color.Gainsboro
        Me.L61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L61, "L61")
        Me.L61.ForeColor = System.Drawing.Color.Maroon
        Me.L61.Name = "L61"
        Me.Label111.BackColor = System.Drawing.Color.Gainsboro
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Name = "Label111"
        Me.Label112.BackColor = System.Drawing.Color.Gainsboro
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Name = "Label112"
        Me.Label113.BackColor = System.Drawing.Color.Gainsboro
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Name = "Label113"
        Me.Label114.BackColor = System.Drawing.Color.Gainsboro
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Name = "Label114"
        Me.L60.BackColor = System.Drawing.Color.Gainsboro
        Me.L60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L60, "L60")
        Me.L60.ForeColor = System.Drawing.Color.Maroon
        Me.L60.Name = "L60"
        Me.Label116.BackColor = System.Drawing.Color.Gainsboro
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Name = "Label116"
        Me.Label117.BackColor = System.Drawing.Color.Gainsboro
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Name = "Label117"
        Me.Label118.BackColor = System.Drawing.Color.Gainsboro
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Name = "Label118"
        Me.Label119.BackColor = System.Drawing.Color.Gainsboro
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Name = "Label119"
        Me.Label120.BackColor = System.Drawing.Color.Gainsboro
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Name = "Label120"
        Me.Label121.BackColor = System.Drawing.Color.Gainsboro
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Name = "Label121"
        Me.Label122.BackColor = System.Drawing.Color.Gainsboro
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Name = "Label122"
        Me.Label123.BackColor = System.Drawing.Color.Gainsboro
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Name = "Label123"
        Me.L59.BackColor = System.Drawing.Color.Gainsboro
        Me.L59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L59, "L59")
        Me.L59.ForeColor = System.Drawing.Color.Maroon
        Me.L59.Name = "L59"
        Me.L58.BackColor = System.Drawing.Color.Gainsboro
        Me.L58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L58, "L58")
        Me.L58.ForeColor = System.Drawing.Color.Maroon
        Me.L58.Name = "L58"
        Me.L57.BackColor = System.Drawing.Color.Gainsboro
        Me.L57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L57, "L57")
        Me.L57.ForeColor = System.Drawing.Color.Maroon
        Me.L57.Name = "L57"
        Me.L56.BackColor = System.Drawing.Color.Gainsboro
        Me.L56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L56, "L56")
        Me.L56.ForeColor = System.Drawing.Color.Maroon
        Me.L56.Name = "L56"
        Me.L55.BackColor = System.Drawing.Color.Gainsboro
        Me.L55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L55, "L55")
        Me.L55.ForeColor = System.Drawing.Color.Maroon
        Me.L55.Name = "L55"
        Me.L54.BackColor = System.Drawing.Color.Gainsboro
        Me.L54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L54, "L54")
        Me.L54.ForeColor = System.Drawing.Color.Maroon
        Me.L54.Name = "L54"
        Me.L53.BackColor = System.Drawing.Color.Gainsboro
        Me.L53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L53, "L53")
        Me.L53.ForeColor = System.Drawing.Color.Maroon
        Me.L53.Name = "L53"
        Me.L52.BackColor = System.Drawing.Color.Gainsboro
        Me.L52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L52, "L52")
        Me.L52.ForeColor = System.Drawing.Color.Maroon
        Me.L52.Name = "L52"
        Me.L51.BackColor = System.Drawing.Color.Gainsboro
        Me.L51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L51, "L51")
        Me.L51.ForeColor = System.Drawing.Color.Maroon
        Me.L51.Name = "L51"
        Me.L50.BackColor = System.Drawing.Color.Gainsboro
        Me.L50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L50, "L50")
        Me.L50.ForeColor = System.Drawing.Color.Maroon
        Me.L50.Name = "L50"
        Me.Label135.BackColor = System.Drawing.Color.Gainsboro
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Name = "Label135"
        Me.Label136.BackColor = System.Drawing.Color.Gainsboro
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Name = "Label136"
        Me.Label137.BackColor = System.Drawing.Color.Gainsboro
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Name = "Label137"
        Me.Label138.BackColor = System.Drawing.Color.Gainsboro
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Name = "Label138"
        Me.Label140.BackColor = System.Drawing.Color.Gainsboro
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Name = "Label140"
        Me.Label141.BackColor = System.Drawing.Color.Gainsboro
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Name = "Label141"
        Me.Label142.BackColor = System.Drawing.Color.Gainsboro
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Name = "Label142"
        Me.Label143.BackColor = System.Drawing.Color.Gainsboro
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Name = "Label143"
        Me.Label144.BackColor = System.Drawing.Color.Gainsboro
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Name = "Label144"
        Me.Label147.BackColor = System.Drawing.Color.Gainsboro
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Name = "Label147"
        Me.L49.BackColor = System.Drawing.Color.Gainsboro
        Me.L49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L49, "L49")
        Me.L49.ForeColor = System.Drawing.Color.Maroon
        Me.L49.Name = "L49"
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        Me.L48.BackColor = System.Drawing.Color.Gainsboro
        Me.L48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L48, "L48")
        Me.L48.ForeColor = System.Drawing.Color.Maroon
        Me.L48.Name = "L48"
        Me.L47.BackColor = System.Drawing.Color.Gainsboro
        Me.L47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L47, "L47")
        Me.L47.ForeColor = System.Drawing.Color.Maroon
        Me.L47.Name = "L47"
        Me.L46.BackColor = System.Drawing.Color.Gainsboro
        Me.L46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L46, "L46")
        Me.L46.ForeColor = System.Drawing.Color.Maroon
        Me.L46.Name = "L46"
        Me.L45.BackColor = System.Drawing.Color.Gainsboro
        Me.L45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L45, "L45")
        Me.L45.ForeColor = System.Drawing.Color.Maroon
        Me.L45.Name = "L45"
        Me.L44.BackColor = System.Drawing.Color.Gainsboro
        Me.L44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L44, "L44")
        Me.L44.ForeColor = System.Drawing.Color.Maroon
        Me.L44.Name = "L44"
        Me.L43.BackColor = System.Drawing.Color.Gainsboro
        Me.L43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L43, "L43")
        Me.L43.ForeColor = System.Drawing.Color.Maroon
        Me.L43.Name = "L43"
        Me.L42.BackColor = System.Drawing.Color.Gainsboro
        Me.L42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L42, "L42")
        Me.L42.ForeColor = System.Drawing.Color.Maroon
        Me.L42.Name = "L42"
        Me.L41.BackColor = System.Drawing.Color.Gainsboro
        Me.L41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L41, "L41")
        Me.L41.ForeColor = System.Drawing.Color.Maroon
        Me.L41.Name = "L41"
        Me.L40.BackColor = System.Drawing.Color.Gainsboro
        Me.L40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L40, "L40")
        Me.L40.ForeColor = System.Drawing.Color.Maroon
        Me.L40.Name = "L40"
        Me.L39.BackColor = System.Drawing.Color.Gainsboro
        Me.L39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L39, "L39")
        Me.L39.ForeColor = System.Drawing.Color.Maroon
        Me.L39.Name = "L39"
        Me.L38.BackColor = System.Drawing.Color.Gainsboro
        Me.L38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L38, "L38")
        Me.L38.ForeColor = System.Drawing.Color.Maroon
        Me.L38.Name = "L38"
        Me.Label38.BackColor = System.Drawing.Color.Gainsboro
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        Me.Label39.BackColor = System.Drawing.Color.Gainsboro
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        Me.Label40.BackColor = System.Drawing.Color.Gainsboro
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        Me.Label41.BackColor = System.Drawing.Color.Gainsboro
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        Me.L37.BackColor = System.Drawing.Color.Gainsboro
        Me.L37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L37, "L37")
        Me.L37.ForeColor = System.Drawing.Color.Maroon
        Me.L37.Name = "L37"
        Me.Label43.BackColor = System.Drawing.Color.Gainsboro
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        Me.Label44.BackColor = System.Drawing.Color.Gainsboro
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        Me.Label45.BackColor = System.Drawing.Color.Gainsboro
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        Me.Label46.BackColor = System.Drawing.Color.Gainsboro
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        Me.Label47.BackColor = System.Drawing.Color.Gainsboro
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        Me.Label52.BackColor = System.Drawing.Color.Gainsboro
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Name = "Label52"
        Me.Label61.BackColor = System.Drawing.Color.Gainsboro
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Name = "Label61"
        Me.Label62.BackColor = System.Drawing.Color.Gainsboro
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Name = "Label62"
        Me.L36.BackColor = System.Drawing.Color.Gainsboro
        Me.L36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L36, "L36")
        Me.L36.ForeColor = System.Drawing.Color.Maroon
        Me.L36.Name = "L36"
        Me.L35.BackColor = System.Drawing.Color.Gainsboro
        Me.L35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L35, "L35")
        Me.L35.ForeColor = System.Drawing.Color.Maroon
        Me.L35.Name = "L35"
        Me.L34.BackColor = System.Drawing.Color.Gainsboro
        Me.L34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L34, "L34")
        Me.L34.ForeColor = System.Drawing.Color.Maroon
        Me.L34.Name = "L34"
        Me.L33.BackColor = System.Drawing.Color.Gainsboro
        Me.L33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L33, "L33")
        Me.L33.ForeColor = System.Drawing.Color.Maroon
        Me.L33.Name = "L33"
        Me.L32.BackColor = System.Drawing.Color.Gainsboro
        Me.L32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L32, "L32")
        Me.L32.ForeColor = System.Drawing.Color.Maroon
        Me.L32.Name = "L32"
        Me.L31.BackColor = System.Drawing.Color.Gainsboro
        Me.L31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L31, "L31")
        Me.L31.ForeColor = System.Drawing.Color.Maroon
        Me.L31.Name = "L31"
        Me.L30.BackColor = System.Drawing.Color.Gainsboro
        Me.L30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L30, "L30")
        Me.L30.ForeColor = System.Drawing.Color.Maroon
        Me.L30.Name = "L30"
        Me.L29.BackColor = System.Drawing.Color.Gainsboro
        Me.L29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L29, "L29")
        Me.L29.ForeColor = System.Drawing.Color.Maroon
        Me.L29.Name = "L29"
        Me.L28.BackColor = System.Drawing.Color.Gainsboro
        Me.L28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L28, "L28")
        Me.L28.ForeColor = System.Drawing.Color.Maroon
        Me.L28.Name = "L28"
        Me.L27.BackColor = System.Drawing.Color.Gainsboro
        Me.L27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L27, "L27")
        Me.L27.ForeColor = System.Drawing.Color.Maroon
        Me.L27.Name = "L27"
        Me.L26.BackColor = System.Drawing.Color.Gainsboro
        Me.L26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L26, "L26")
        Me.L26.ForeColor = System.Drawing.Color.Maroon
        Me.L26.Name = "L26"
        Me.Label48.BackColor = System.Drawing.Color.Gainsboro
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        Me.Label49.BackColor = System.Drawing.Color.Gainsboro
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        Me.Label50.BackColor = System.Drawing.Color.Gainsboro
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Name = "Label50"
        Me.Label51.BackColor = System.Drawing.Color.Gainsboro
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Name = "Label51"
        Me.L25.BackColor = System.Drawing.Color.Gainsboro
        Me.L25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L25, "L25")
        Me.L25.ForeColor = System.Drawing.Color.Maroon
        Me.L25.Name = "L25"
        Me.Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Name = "Label53"
        Me.Label54.BackColor = System.Drawing.Color.Gainsboro
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Name = "Label54"
        Me.Label55.BackColor = System.Drawing.Color.Gainsboro
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Name = "Label55"
        Me.Label56.BackColor = System.Drawing.Color.Gainsboro
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        Me.Label57.BackColor = System.Drawing.Color.Gainsboro
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Name = "Label57"
        Me.Label58.BackColor = System.Drawing.Color.Gainsboro
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Name = "Label58"
        Me.Label59.BackColor = System.Drawing.Color.Gainsboro
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Name = "Label59"
        Me.Label60.BackColor = System.Drawing.Color.Gainsboro
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Name = "Label60"
        Me.L24.BackColor = System.Drawing.Color.Gainsboro
        Me.L24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L24, "L24")
        Me.L24.ForeColor = System.Drawing.Color.Maroon
        Me.L24.Name = "L24"
        Me.L23.BackColor = System.Drawing.Color.Gainsboro
        Me.L23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L23, "L23")
        Me.L23.ForeColor = System.Drawing.Color.Maroon
        Me.L23.Name = "L23"
        Me.L22.BackColor = System.Drawing.Color.Gainsboro
        Me.L22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L22, "L22")
        Me.L22.ForeColor = System.Drawing.Color.Maroon
        Me.L22.Name = "L22"
        Me.L21.BackColor = System.Drawing.Color.Gainsboro
        Me.L21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L21, "L21")
        Me.L21.ForeColor = System.Drawing.Color.Maroon
        Me.L21.Name = "L21"
        Me.L20.BackColor = System.Drawing.Color.Gainsboro
        Me.L20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L20, "L20")
        Me.L20.ForeColor = System.Drawing.Color.Maroon
        Me.L20.Name = "L20"
        Me.L19.BackColor = System.Drawing.Color.Gainsboro
        Me.L19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L19, "L19")
        Me.L19.ForeColor = System.Drawing.Color.Maroon
        Me.L19.Name = "L19"
        Me.L18.BackColor = System.Drawing.Color.Gainsboro
        Me.L18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L18, "L18")
        Me.L18.ForeColor = System.Drawing.Color.Maroon
        Me.L18.Name = "L18"
        Me.L17.BackColor = System.Drawing.Color.Gainsboro
        Me.L17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L17, "L17")
        Me.L17.ForeColor = System.Drawing.Color.Maroon
        Me.L17.Name = "L17"
        Me.L16.BackColor = System.Drawing.Color.Gainsboro
        Me.L16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L16, "L16")
        Me.L16.ForeColor = System.Drawing.Color.Maroon
        Me.L16.Name = "L16"
        Me.L15.BackColor = System.Drawing.Color.Gainsboro
        Me.L15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L15, "L15")
        Me.L15.ForeColor = System.Drawing.Color.Maroon
        Me.L15.Name = "L15"
        Me.L14.BackColor = System.Drawing.Color.Gainsboro
        Me.L14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L14, "L14")
        Me.L14.ForeColor = System.Drawing.Color.Maroon
        Me.L14.Name = "L14"
        Me.Label24.BackColor = System.Drawing.Color.Gainsboro
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Name = "Label24"
        Me.Label25.BackColor = System.Drawing.Color.Gainsboro
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        Me.Label26.BackColor = System.Drawing.Color.Gainsboro
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Name = "Label26"
        Me.Label27.BackColor = System.Drawing.Color.Gainsboro
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Name = "Label27"
        Me.L13.BackColor = System.Drawing.Color.Gainsboro
        Me.L13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L13, "L13")
        Me.L13.ForeColor = System.Drawing.Color.Maroon
        Me.L13.Name = "L13"
        Me.Label29.BackColor = System.Drawing.Color.Gainsboro
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Name = "Label29"
        Me.Label30.BackColor = System.Drawing.Color.Gainsboro
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Name = "Label30"
        Me.Label31.BackColor = System.Drawing.Color.Gainsboro
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Name = "Label31"
        Me.Label32.BackColor = System.Drawing.Color.Gainsboro
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        Me.Label33.BackColor = System.Drawing.Color.Gainsboro
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        Me.Label34.BackColor = System.Drawing.Color.Gainsboro
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        Me.Label35.BackColor = System.Drawing.Color.Gainsboro
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Name = "Label35"
        Me.Label36.BackColor = System.Drawing.Color.Gainsboro
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        Me.L12.BackColor = System.Drawing.Color.Gainsboro
        Me.L12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L12, "L12")
        Me.L12.ForeColor = System.Drawing.Color.Maroon
        Me.L12.Name = "L12"
        Me.L11.BackColor = System.Drawing.Color.Gainsboro
        Me.L11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L11, "L11")
        Me.L11.ForeColor = System.Drawing.Color.Maroon
        Me.L11.Name = "L11"
        Me.L10.BackColor = System.Drawing.Color.Gainsboro
        Me.L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L10, "L10")
        Me.L10.ForeColor = System.Drawing.Color.Maroon
        Me.L10.Name = "L10"
        Me.L9.BackColor = System.Drawing.Color.Gainsboro
        Me.L9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L9, "L9")
        Me.L9.ForeColor = System.Drawing.Color.Maroon
        Me.L9.Name = "L9"
        Me.L8.BackColor = System.Drawing.Color.Gainsboro
        Me.L8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L8, "L8")
        Me.L8.ForeColor = System.Drawing.Color.Maroon
        Me.L8.Name = "L8"
        Me.L7.BackColor = System.Drawing.Color.Gainsboro
        Me.L7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L7, "L7")
        Me.L7.ForeColor = System.Drawing.Color.Maroon
        Me.L7.Name = "L7"
        Me.L6.BackColor = System.Drawing.Color.Gainsboro
        Me.L6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L6, "L6")
        Me.L6.ForeColor = System.Drawing.Color.Maroon
        Me.L6.Name = "L6"
        Me.L5.BackColor = System.Drawing.Color.Gainsboro
        Me.L5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L5, "L5")
        Me.L5.ForeColor = System.Drawing.Color.Maroon
        Me.L5.Name = "L5"
        Me.L4.BackColor = System.Drawing.Color.Gainsboro
        Me.L4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L4, "L4")
        Me.L4.ForeColor = System.Drawing.Color.Maroon
        Me.L4.Name = "L4"
        Me.L2.BackColor = System.Drawing.Color.Gainsboro
        Me.L2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L2, "L2")
        Me.L2.ForeColor = System.Drawing.Color.Maroon
        Me.L2.Name = "L2"
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        Me.L1.BackColor = System.Drawing.Color.Gainsboro
        Me.L1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.L1, "L1")
        Me.L1.ForeColor = System.Drawing.Color.Maroon
        Me.L1.Name = "L1"
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        Me.TabPage4.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Label231)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Button1)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.ForeColor = System.Drawing.Color.Snow
        Me.Label231.Name = "Label231"
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.bb1
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.Snow
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage5.Controls.Add(Me.Label244)
        Me.TabPage5.Controls.Add(Me.chkBeep)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.btnStop)
        Me.TabPage5.Controls.Add(Me.lblAlarmTimeDisp)
        Me.TabPage5.Controls.Add(Me.lblAlarmSetFor)
        Me.TabPage5.Controls.Add(Me.lblAlarmTime)
        Me.TabPage5.Controls.Add(Me.lblClock)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.ForeColor = System.Drawing.Color.Snow
        Me.Label244.Name = "Label244"
        resources.ApplyResources(Me.chkBeep, "chkBeep")
        Me.chkBeep.BackColor = System.Drawing.Color.Transparent
        Me.chkBeep.ForeColor = System.Drawing.Color.Snow
        Me.chkBeep.Name = "chkBeep"
        Me.chkBeep.UseVisualStyleBackColor = False
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.cmbMinute)
        Me.GroupBox2.Controls.Add(Me.cmbHour)
        Me.GroupBox2.Controls.Add(Me.btnReset)
        Me.GroupBox2.Controls.Add(Me.btnApply)
        Me.GroupBox2.Controls.Add(Me.rPM)
        Me.GroupBox2.Controls.Add(Me.rAM)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label67)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        resources.ApplyResources(Me.cmbMinute, "cmbMinute")
        Me.cmbMinute.ForeColor = System.Drawing.Color.Black
        Me.cmbMinute.Items.AddRange(New Object() {resources.GetString("cmbMinute.Items"), resources.GetString("cmbMinute.Items1"), resources.GetString("cmbMinute.Items2"), resources.GetString("cmbMinute.Items3"), resources.GetString("cmbMinute.Items4"), resources.GetString("cmbMinute.Items5"), resources.GetString("cmbMinute.Items6"), resources.GetString("cmbMinute.Items7"), resources.GetString("cmbMinute.Items8"), resources.GetString("cmbMinute.Items9"), resources.GetString("cmbMinute.Items10"), resources.GetString("cmbMinute.Items11")})
        Me.cmbMinute.Name = "cmbMinute"
        resources.ApplyResources(Me.cmbHour, "cmbHour")
        Me.cmbHour.ForeColor = System.Drawing.Color.Black
        Me.cmbHour.Items.AddRange(New Object() {resources.GetString("cmbHour.Items"), resources.GetString("cmbHour.Items1"), resources.GetString("cmbHour.Items2"), resources.GetString("cmbHour.Items3"), resources.GetString("cmbHour.Items4"), resources.GetString("cmbHour.Items5"), resources.GetString("cmbHour.Items6"), resources.GetString("cmbHour.Items7"), resources.GetString("cmbHour.Items8"), resources.GetString("cmbHour.Items9"), resources.GetString("cmbHour.Items10"), resources.GetString("cmbHour.Items11")})
        Me.cmbHour.Name = "cmbHour"
        Me.btnReset.BackgroundImage = My.Resources.Resources.bb1
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnReset, "btnReset")
        Me.btnReset.ForeColor = System.Drawing.Color.Snow
        Me.btnReset.Name = "btnReset"
        Me.btnReset.UseVisualStyleBackColor = True
        Me.btnApply.BackgroundImage = My.Resources.Resources.bb1
        Me.btnApply.FlatAppearance.BorderSize = 0
        Me.btnApply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnApply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnApply, "btnApply")
        Me.btnApply.ForeColor = System.Drawing.Color.Snow
        Me.btnApply.Name = "btnApply"
        Me.btnApply.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.rPM, "rPM")
        Me.rPM.ForeColor = System.Drawing.Color.Snow
        Me.rPM.Name = "rPM"
        Me.rPM.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.rAM, "rAM")
        Me.rAM.Checked = True
        Me.rAM.ForeColor = System.Drawing.Color.Snow
        Me.rAM.Name = "rAM"
        Me.rAM.TabStop = True
        Me.rAM.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Snow
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Snow
        Me.Label67.Name = "Label67"
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnTest)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.txtSndFile)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.btnTest.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.btnTest, "btnTest")
        Me.btnTest.FlatAppearance.BorderSize = 0
        Me.btnTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTest.Name = "btnTest"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnBrowse.BackgroundImage = My.Resources.Resources.bb1
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBrowse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.txtSndFile, "txtSndFile")
        Me.txtSndFile.Name = "txtSndFile"
        Me.btnStop.BackColor = System.Drawing.Color.Transparent
        Me.btnStop.BackgroundImage = My.Resources.Resources.bb1
        Me.btnStop.FlatAppearance.BorderSize = 0
        Me.btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnStop, "btnStop")
        Me.btnStop.ForeColor = System.Drawing.Color.Snow
        Me.btnStop.Name = "btnStop"
        Me.btnStop.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAlarmTimeDisp, "lblAlarmTimeDisp")
        Me.lblAlarmTimeDisp.BackColor = System.Drawing.Color.Transparent
        Me.lblAlarmTimeDisp.ForeColor = System.Drawing.Color.Snow
        Me.lblAlarmTimeDisp.Name = "lblAlarmTimeDisp"
        resources.ApplyResources(Me.lblAlarmSetFor, "lblAlarmSetFor")
        Me.lblAlarmSetFor.BackColor = System.Drawing.Color.Transparent
        Me.lblAlarmSetFor.ForeColor = System.Drawing.Color.Snow
        Me.lblAlarmSetFor.Name = "lblAlarmSetFor"
        Me.lblAlarmTime.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblAlarmTime, "lblAlarmTime")
        Me.lblAlarmTime.ForeColor = System.Drawing.Color.Snow
        Me.lblAlarmTime.Name = "lblAlarmTime"
        Me.lblClock.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblClock, "lblClock")
        Me.lblClock.ForeColor = System.Drawing.Color.Snow
        Me.lblClock.Name = "lblClock"
        Me.TabPage6.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage6.Controls.Add(Me.Label230)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.ForeColor = System.Drawing.Color.Snow
        Me.Label230.Name = "Label230"
        Me.GroupBox5.Controls.Add(Me.txtOutRo)
        Me.GroupBox5.Controls.Add(Me.txtOutRe)
        Me.GroupBox5.Controls.Add(Me.txtOutR)
        Me.GroupBox5.Controls.Add(Me.txtOutN)
        Me.GroupBox5.Controls.Add(Me.txtOutK)
        Me.GroupBox5.Controls.Add(Me.txtOutF)
        Me.GroupBox5.Controls.Add(Me.txtOutDe)
        Me.GroupBox5.Controls.Add(Me.txtOutC)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label175)
        Me.GroupBox5.Controls.Add(Me.Label177)
        Me.GroupBox5.Controls.Add(Me.Label178)
        Me.GroupBox5.Controls.Add(Me.Label179)
        Me.GroupBox5.Controls.Add(Me.Label180)
        Me.GroupBox5.Controls.Add(Me.Label181)
        Me.GroupBox5.Controls.Add(Me.Label199)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        resources.ApplyResources(Me.txtOutRo, "txtOutRo")
        Me.txtOutRo.Name = "txtOutRo"
        resources.ApplyResources(Me.txtOutRe, "txtOutRe")
        Me.txtOutRe.Name = "txtOutRe"
        resources.ApplyResources(Me.txtOutR, "txtOutR")
        Me.txtOutR.Name = "txtOutR"
        resources.ApplyResources(Me.txtOutN, "txtOutN")
        Me.txtOutN.Name = "txtOutN"
        resources.ApplyResources(Me.txtOutK, "txtOutK")
    End Sub

End Class
