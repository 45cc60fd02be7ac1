Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.lbl163.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl163, "lbl163")
        Me.lbl163.ForeColor = System.Drawing.Color.Maroon
        Me.lbl163.Name = "lbl163"
        Me.lbl162.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl162, "lbl162")
        Me.lbl162.ForeColor = System.Drawing.Color.Maroon
        Me.lbl162.Name = "lbl162"
        Me.lbl161.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl161, "lbl161")
        Me.lbl161.ForeColor = System.Drawing.Color.Maroon
        Me.lbl161.Name = "lbl161"
        Me.lbl160.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl160, "lbl160")
        Me.lbl160.ForeColor = System.Drawing.Color.Maroon
        Me.lbl160.Name = "lbl160"
        Me.lbl159.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl159, "lbl159")
        Me.lbl159.ForeColor = System.Drawing.Color.Maroon
        Me.lbl159.Name = "lbl159"
        Me.Label352.BackColor = System.Drawing.Color.Gainsboro
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Name = "Label352"
        Me.Label353.BackColor = System.Drawing.Color.Gainsboro
        Me.Label353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Name = "Label353"
        Me.Label354.BackColor = System.Drawing.Color.Gainsboro
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Name = "Label354"
        Me.Label355.BackColor = System.Drawing.Color.Gainsboro
        Me.Label355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Name = "Label355"
        Me.Label356.BackColor = System.Drawing.Color.Gainsboro
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Name = "Label356"
        Me.lbl158.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl158, "lbl158")
        Me.lbl158.ForeColor = System.Drawing.Color.Maroon
        Me.lbl158.Name = "lbl158"
        Me.Label358.BackColor = System.Drawing.Color.Gainsboro
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Name = "Label358"
        Me.lbl157.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl157, "lbl157")
        Me.lbl157.ForeColor = System.Drawing.Color.Maroon
        Me.lbl157.Name = "lbl157"
        Me.lbl156.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl156, "lbl156")
        Me.lbl156.ForeColor = System.Drawing.Color.Maroon
        Me.lbl156.Name = "lbl156"
        Me.lbl155.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl155, "lbl155")
        Me.lbl155.ForeColor = System.Drawing.Color.Maroon
        Me.lbl155.Name = "lbl155"
        Me.Label362.BackColor = System.Drawing.Color.Gainsboro
        Me.Label362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Name = "Label362"
        Me.Label363.BackColor = System.Drawing.Color.Gainsboro
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Name = "Label363"
        Me.Label364.BackColor = System.Drawing.Color.Gainsboro
        Me.Label364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Name = "Label364"
        Me.lbl154.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl154, "lbl154")
        Me.lbl154.ForeColor = System.Drawing.Color.Maroon
        Me.lbl154.Name = "lbl154"
        Me.Label366.BackColor = System.Drawing.Color.Gainsboro
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Name = "Label366"
        Me.lbl153.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl153, "lbl153")
        Me.lbl153.ForeColor = System.Drawing.Color.Maroon
        Me.lbl153.Name = "lbl153"
        Me.lbl152.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl152, "lbl152")
        Me.lbl152.ForeColor = System.Drawing.Color.Maroon
        Me.lbl152.Name = "lbl152"
        Me.lbl151.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl151, "lbl151")
        Me.lbl151.ForeColor = System.Drawing.Color.Maroon
        Me.lbl151.Name = "lbl151"
        Me.lbl198.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl198, "lbl198")
        Me.lbl198.ForeColor = System.Drawing.Color.Maroon
        Me.lbl198.Name = "lbl198"
        Me.lbl150.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl150, "lbl150")
        Me.lbl150.ForeColor = System.Drawing.Color.Maroon
        Me.lbl150.Name = "lbl150"
        Me.Label372.BackColor = System.Drawing.Color.Gainsboro
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Name = "Label372"
        Me.Label373.BackColor = System.Drawing.Color.Gainsboro
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Name = "Label373"
        Me.Label374.BackColor = System.Drawing.Color.Gainsboro
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Name = "Label374"
        Me.Label375.BackColor = System.Drawing.Color.Gainsboro
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.Name = "Label375"
        Me.Label376.BackColor = System.Drawing.Color.Gainsboro
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Name = "Label376"
        Me.lbl149.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl149, "lbl149")
        Me.lbl149.ForeColor = System.Drawing.Color.Maroon
        Me.lbl149.Name = "lbl149"
        Me.Label378.BackColor = System.Drawing.Color.Gainsboro
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Name = "Label378"
        Me.lbl148.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl148, "lbl148")
        Me.lbl148.ForeColor = System.Drawing.Color.Maroon
        Me.lbl148.Name = "lbl148"
        Me.lbl147.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl147, "lbl147")
        Me.lbl147.ForeColor = System.Drawing.Color.Maroon
        Me.lbl147.Name = "lbl147"
        Me.lbl146.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl146, "lbl146")
        Me.lbl146.ForeColor = System.Drawing.Color.Maroon
        Me.lbl146.Name = "lbl146"
        Me.Label382.BackColor = System.Drawing.Color.Gainsboro
        Me.Label382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Name = "Label382"
        Me.Label383.BackColor = System.Drawing.Color.Gainsboro
        Me.Label383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Name = "Label383"
        Me.Label384.BackColor = System.Drawing.Color.Gainsboro
        Me.Label384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Name = "Label384"
        Me.lbl145.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl145, "lbl145")
        Me.lbl145.ForeColor = System.Drawing.Color.Maroon
        Me.lbl145.Name = "lbl145"
        Me.Label386.BackColor = System.Drawing.Color.Gainsboro
        Me.Label386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.Name = "Label386"
        Me.lbl144.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl144, "lbl144")
        Me.lbl144.ForeColor = System.Drawing.Color.Maroon
        Me.lbl144.Name = "lbl144"
        Me.lbl143.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl143, "lbl143")
        Me.lbl143.ForeColor = System.Drawing.Color.Maroon
        Me.lbl143.Name = "lbl143"
        Me.lbl142.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl142, "lbl142")
        Me.lbl142.ForeColor = System.Drawing.Color.Maroon
        Me.lbl142.Name = "lbl142"
        Me.lbl141.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl141, "lbl141")
        Me.lbl141.ForeColor = System.Drawing.Color.Maroon
        Me.lbl141.Name = "lbl141"
        Me.lbl140.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl140, "lbl140")
        Me.lbl140.ForeColor = System.Drawing.Color.Maroon
        Me.lbl140.Name = "lbl140"
        Me.Label392.BackColor = System.Drawing.Color.Gainsboro
        Me.Label392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.Color.Black
        Me.Label392.Name = "Label392"
        Me.Label393.BackColor = System.Drawing.Color.Gainsboro
        Me.Label393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.ForeColor = System.Drawing.Color.Black
        Me.Label393.Name = "Label393"
        Me.Label394.BackColor = System.Drawing.Color.Gainsboro
        Me.Label394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.ForeColor = System.Drawing.Color.Black
        Me.Label394.Name = "Label394"
        Me.Label395.BackColor = System.Drawing.Color.Gainsboro
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.ForeColor = System.Drawing.Color.Black
        Me.Label395.Name = "Label395"
        Me.Label396.BackColor = System.Drawing.Color.Gainsboro
        Me.Label396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.Name = "Label396"
        Me.lbl139.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl139, "lbl139")
        Me.lbl139.ForeColor = System.Drawing.Color.Maroon
        Me.lbl139.Name = "lbl139"
        Me.Label398.BackColor = System.Drawing.Color.Gainsboro
        Me.Label398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.ForeColor = System.Drawing.Color.Black
        Me.Label398.Name = "Label398"
        Me.lbl138.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl138, "lbl138")
        Me.lbl138.ForeColor = System.Drawing.Color.Maroon
        Me.lbl138.Name = "lbl138"
        Me.lbl137.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl137, "lbl137")
        Me.lbl137.ForeColor = System.Drawing.Color.Maroon
        Me.lbl137.Name = "lbl137"
        Me.lbl136.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl136, "lbl136")
        Me.lbl136.ForeColor = System.Drawing.Color.Maroon
        Me.lbl136.Name = "lbl136"
        Me.Label402.BackColor = System.Drawing.Color.Gainsboro
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.ForeColor = System.Drawing.Color.Black
        Me.Label402.Name = "Label402"
        Me.Label403.BackColor = System.Drawing.Color.Gainsboro
        Me.Label403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Name = "Label403"
        Me.Label404.BackColor = System.Drawing.Color.Gainsboro
        Me.Label404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.Name = "Label404"
        Me.lbl135.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl135, "lbl135")
        Me.lbl135.ForeColor = System.Drawing.Color.Maroon
        Me.lbl135.Name = "lbl135"
        Me.lbl134.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl134, "lbl134")
        Me.lbl134.ForeColor = System.Drawing.Color.Maroon
        Me.lbl134.Name = "lbl134"
        Me.lbl133.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl133, "lbl133")
        Me.lbl133.ForeColor = System.Drawing.Color.Maroon
        Me.lbl133.Name = "lbl133"
        Me.lbl132.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl132, "lbl132")
        Me.lbl132.ForeColor = System.Drawing.Color.Maroon
        Me.lbl132.Name = "lbl132"
        Me.lbl131.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl131, "lbl131")
        Me.lbl131.ForeColor = System.Drawing.Color.Maroon
        Me.lbl131.Name = "lbl131"
        Me.Label410.BackColor = System.Drawing.Color.Gainsboro
        Me.Label410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label410, "Label410")
        Me.Label410.ForeColor = System.Drawing.Color.Black
        Me.Label410.Name = "Label410"
        Me.Label411.BackColor = System.Drawing.Color.Gainsboro
        Me.Label411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label411, "Label411")
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Name = "Label411"
        Me.Label412.BackColor = System.Drawing.Color.Gainsboro
        Me.Label412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Name = "Label412"
        Me.Label413.BackColor = System.Drawing.Color.Gainsboro
        Me.Label413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label413, "Label413")
        Me.Label413.ForeColor = System.Drawing.Color.Black
        Me.Label413.Name = "Label413"
        Me.Label414.BackColor = System.Drawing.Color.Gainsboro
        Me.Label414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label414, "Label414")
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Name = "Label414"
        Me.lbl130.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl130, "lbl130")
        Me.lbl130.ForeColor = System.Drawing.Color.Maroon
        Me.lbl130.Name = "lbl130"
        Me.Label416.BackColor = System.Drawing.Color.Gainsboro
        Me.Label416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label416, "Label416")
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Name = "Label416"
        Me.lbl129.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl129, "lbl129")
        Me.lbl129.ForeColor = System.Drawing.Color.Maroon
        Me.lbl129.Name = "lbl129"
        Me.lbl128.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl128, "lbl128")
        Me.lbl128.ForeColor = System.Drawing.Color.Maroon
        Me.lbl128.Name = "lbl128"
        Me.lbl127.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl127, "lbl127")
        Me.lbl127.ForeColor = System.Drawing.Color.Maroon
        Me.lbl127.Name = "lbl127"
        Me.lbl126.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl126, "lbl126")
        Me.lbl126.ForeColor = System.Drawing.Color.Maroon
        Me.lbl126.Name = "lbl126"
        Me.lbl125.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl125, "lbl125")
        Me.lbl125.ForeColor = System.Drawing.Color.Maroon
        Me.lbl125.Name = "lbl125"
        Me.Label422.BackColor = System.Drawing.Color.Gainsboro
        Me.Label422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.ForeColor = System.Drawing.Color.Black
        Me.Label422.Name = "Label422"
        Me.Label423.BackColor = System.Drawing.Color.Gainsboro
        Me.Label423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label423, "Label423")
        Me.Label423.ForeColor = System.Drawing.Color.Black
        Me.Label423.Name = "Label423"
        Me.Label424.BackColor = System.Drawing.Color.Gainsboro
        Me.Label424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label424, "Label424")
        Me.Label424.ForeColor = System.Drawing.Color.Black
        Me.Label424.Name = "Label424"
        Me.Label425.BackColor = System.Drawing.Color.Gainsboro
        Me.Label425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label425, "Label425")
        Me.Label425.ForeColor = System.Drawing.Color.Black
        Me.Label425.Name = "Label425"
        Me.Label426.BackColor = System.Drawing.Color.Gainsboro
        Me.Label426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label426, "Label426")
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Name = "Label426"
        Me.lbl124.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl124, "lbl124")
        Me.lbl124.ForeColor = System.Drawing.Color.Maroon
        Me.lbl124.Name = "lbl124"
        Me.Label428.BackColor = System.Drawing.Color.Gainsboro
        Me.Label428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label428, "Label428")
        Me.Label428.ForeColor = System.Drawing.Color.Black
        Me.Label428.Name = "Label428"
        Me.lbl123.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl123, "lbl123")
        Me.lbl123.ForeColor = System.Drawing.Color.Maroon
        Me.lbl123.Name = "lbl123"
        Me.lbl122.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl122, "lbl122")
        Me.lbl122.ForeColor = System.Drawing.Color.Maroon
        Me.lbl122.Name = "lbl122"
        Me.lbl121.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl121, "lbl121")
        Me.lbl121.ForeColor = System.Drawing.Color.Maroon
        Me.lbl121.Name = "lbl121"
        Me.lbl120.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl120, "lbl120")
        Me.lbl120.ForeColor = System.Drawing.Color.Maroon
        Me.lbl120.Name = "lbl120"
        Me.lbl119.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl119, "lbl119")
        Me.lbl119.ForeColor = System.Drawing.Color.Maroon
        Me.lbl119.Name = "lbl119"
        Me.Label434.BackColor = System.Drawing.Color.Gainsboro
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label434, "Label434")
        Me.Label434.ForeColor = System.Drawing.Color.Black
        Me.Label434.Name = "Label434"
        Me.Label435.BackColor = System.Drawing.Color.Gainsboro
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label435, "Label435")
        Me.Label435.ForeColor = System.Drawing.Color.Black
        Me.Label435.Name = "Label435"
        Me.Label436.BackColor = System.Drawing.Color.Gainsboro
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label436, "Label436")
        Me.Label436.ForeColor = System.Drawing.Color.Black
        Me.Label436.Name = "Label436"
        Me.Label437.BackColor = System.Drawing.Color.Gainsboro
        Me.Label437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label437, "Label437")
        Me.Label437.ForeColor = System.Drawing.Color.Black
        Me.Label437.Name = "Label437"
        Me.Label438.BackColor = System.Drawing.Color.Gainsboro
        Me.Label438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label438, "Label438")
        Me.Label438.ForeColor = System.Drawing.Color.Black
        Me.Label438.Name = "Label438"
        Me.lbl118.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl118, "lbl118")
        Me.lbl118.ForeColor = System.Drawing.Color.Maroon
        Me.lbl118.Name = "lbl118"
        Me.Label440.BackColor = System.Drawing.Color.Gainsboro
        Me.Label440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.ForeColor = System.Drawing.Color.Black
        Me.Label440.Name = "Label440"
        Me.lbl117.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl117, "lbl117")
        Me.lbl117.ForeColor = System.Drawing.Color.Maroon
        Me.lbl117.Name = "lbl117"
        Me.lbl116.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl116, "lbl116")
        Me.lbl116.ForeColor = System.Drawing.Color.Maroon
        Me.lbl116.Name = "lbl116"
        Me.lbl115.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl115, "lbl115")
        Me.lbl115.ForeColor = System.Drawing.Color.Maroon
        Me.lbl115.Name = "lbl115"
        Me.lbl114.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl114, "lbl114")
        Me.lbl114.ForeColor = System.Drawing.Color.Maroon
        Me.lbl114.Name = "lbl114"
        Me.lbl113.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl113, "lbl113")
        Me.lbl113.ForeColor = System.Drawing.Color.Maroon
        Me.lbl113.Name = "lbl113"
        Me.Label446.BackColor = System.Drawing.Color.Gainsboro
        Me.Label446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label446, "Label446")
        Me.Label446.ForeColor = System.Drawing.Color.Black
        Me.Label446.Name = "Label446"
        Me.Label447.BackColor = System.Drawing.Color.Gainsboro
        Me.Label447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label447, "Label447")
        Me.Label447.ForeColor = System.Drawing.Color.Black
        Me.Label447.Name = "Label447"
        Me.Label448.BackColor = System.Drawing.Color.Gainsboro
        Me.Label448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label448, "Label448")
        Me.Label448.ForeColor = System.Drawing.Color.Black
        Me.Label448.Name = "Label448"
        Me.Label449.BackColor = System.Drawing.Color.Gainsboro
        Me.Label449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label449, "Label449")
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Name = "Label449"
        Me.Label450.BackColor = System.Drawing.Color.Gainsboro
        Me.Label450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label450, "Label450")
        Me.Label450.ForeColor = System.Drawing.Color.Black
        Me.Label450.Name = "Label450"
        Me.lbl112.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl112, "lbl112")
        Me.lbl112.ForeColor = System.Drawing.Color.Maroon
        Me.lbl112.Name = "lbl112"
        Me.Label452.BackColor = System.Drawing.Color.Gainsboro
        Me.Label452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label452, "Label452")
        Me.Label452.ForeColor = System.Drawing.Color.Black
        Me.Label452.Name = "Label452"
        Me.lbl111.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl111, "lbl111")
        Me.lbl111.ForeColor = System.Drawing.Color.Maroon
        Me.lbl111.Name = "lbl111"
        Me.lbl110.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl110, "lbl110")
        Me.lbl110.ForeColor = System.Drawing.Color.Maroon
        Me.lbl110.Name = "lbl110"
        Me.lbl109.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl109, "lbl109")
        Me.lbl109.ForeColor = System.Drawing.Color.Maroon
        Me.lbl109.Name = "lbl109"
        Me.lbl108.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl108, "lbl108")
        Me.lbl108.ForeColor = System.Drawing.Color.Maroon
        Me.lbl108.Name = "lbl108"
        Me.lbl107.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl107, "lbl107")
        Me.lbl107.ForeColor = System.Drawing.Color.Maroon
        Me.lbl107.Name = "lbl107"
        Me.Label458.BackColor = System.Drawing.Color.Gainsboro
        Me.Label458.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label458, "Label458")
        Me.Label458.ForeColor = System.Drawing.Color.Black
        Me.Label458.Name = "Label458"
        Me.Label459.BackColor = System.Drawing.Color.Gainsboro
        Me.Label459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label459, "Label459")
        Me.Label459.ForeColor = System.Drawing.Color.Black
        Me.Label459.Name = "Label459"
        Me.Label460.BackColor = System.Drawing.Color.Gainsboro
        Me.Label460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label460, "Label460")
        Me.Label460.ForeColor = System.Drawing.Color.Black
        Me.Label460.Name = "Label460"
        Me.Label461.BackColor = System.Drawing.Color.Gainsboro
        Me.Label461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label461, "Label461")
        Me.Label461.ForeColor = System.Drawing.Color.Black
        Me.Label461.Name = "Label461"
        Me.Label462.BackColor = System.Drawing.Color.Gainsboro
        Me.Label462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label462, "Label462")
        Me.Label462.ForeColor = System.Drawing.Color.Black
        Me.Label462.Name = "Label462"
        Me.lbl106.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl106, "lbl106")
        Me.lbl106.ForeColor = System.Drawing.Color.Maroon
        Me.lbl106.Name = "lbl106"
        Me.Label464.BackColor = System.Drawing.Color.Gainsboro
        Me.Label464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label464, "Label464")
        Me.Label464.ForeColor = System.Drawing.Color.Black
        Me.Label464.Name = "Label464"
        Me.lbl105.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl105, "lbl105")
        Me.lbl105.ForeColor = System.Drawing.Color.Maroon
        Me.lbl105.Name = "lbl105"
        Me.lbl104.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl104, "lbl104")
        Me.lbl104.ForeColor = System.Drawing.Color.Maroon
        Me.lbl104.Name = "lbl104"
        Me.lbl103.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl103, "lbl103")
        Me.lbl103.ForeColor = System.Drawing.Color.Maroon
        Me.lbl103.Name = "lbl103"
        Me.lbl102.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl102, "lbl102")
        Me.lbl102.ForeColor = System.Drawing.Color.Maroon
        Me.lbl102.Name = "lbl102"
        Me.lbl101.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl101, "lbl101")
        Me.lbl101.ForeColor = System.Drawing.Color.Maroon
        Me.lbl101.Name = "lbl101"
        Me.Label470.BackColor = System.Drawing.Color.Gainsboro
        Me.Label470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label470, "Label470")
        Me.Label470.ForeColor = System.Drawing.Color.Black
        Me.Label470.Name = "Label470"
        Me.Label471.BackColor = System.Drawing.Color.Gainsboro
        Me.Label471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label471, "Label471")
        Me.Label471.ForeColor = System.Drawing.Color.Black
        Me.Label471.Name = "Label471"
        Me.Label472.BackColor = System.Drawing.Color.Gainsboro
        Me.Label472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label472, "Label472")
        Me.Label472.ForeColor = System.Drawing.Color.Black
        Me.Label472.Name = "Label472"
        Me.Label473.BackColor = System.Drawing.Color.Gainsboro
        Me.Label473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label473, "Label473")
        Me.Label473.ForeColor = System.Drawing.Color.Black
        Me.Label473.Name = "Label473"
        Me.Label474.BackColor = System.Drawing.Color.Gainsboro
        Me.Label474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label474, "Label474")
        Me.Label474.ForeColor = System.Drawing.Color.Black
        Me.Label474.Name = "Label474"
        Me.lbl100.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl100, "lbl100")
        Me.lbl100.ForeColor = System.Drawing.Color.Maroon
        Me.lbl100.Name = "lbl100"
        Me.Label476.BackColor = System.Drawing.Color.Gainsboro
        Me.Label476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label476, "Label476")
        Me.Label476.ForeColor = System.Drawing.Color.Black
        Me.Label476.Name = "Label476"
        Me.lbl99.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl99, "lbl99")
        Me.lbl99.ForeColor = System.Drawing.Color.Maroon
        Me.lbl99.Name = "lbl99"
        Me.lbl98.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl98, "lbl98")
        Me.lbl98.ForeColor = System.Drawing.Color.Maroon
        Me.lbl98.Name = "lbl98"
        Me.lbl97.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl97, "lbl97")
        Me.lbl97.ForeColor = System.Drawing.Color.Maroon
        Me.lbl97.Name = "lbl97"
        Me.lbl96.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl96, "lbl96")
        Me.lbl96.ForeColor = System.Drawing.Color.Maroon
        Me.lbl96.Name = "lbl96"
        Me.lbl95.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl95, "lbl95")
        Me.lbl95.ForeColor = System.Drawing.Color.Maroon
        Me.lbl95.Name = "lbl95"
        Me.lbl94.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl94, "lbl94")
        Me.lbl94.ForeColor = System.Drawing.Color.Maroon
        Me.lbl94.Name = "lbl94"
        Me.lbl93.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl93, "lbl93")
        Me.lbl93.ForeColor = System.Drawing.Color.Maroon
        Me.lbl93.Name = "lbl93"
        Me.lbl92.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl92, "lbl92")
        Me.lbl92.ForeColor = System.Drawing.Color.Maroon
        Me.lbl92.Name = "lbl92"
        Me.Label271.BackColor = System.Drawing.Color.Gainsboro
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Name = "Label271"
        Me.Label272.BackColor = System.Drawing.Color.Gainsboro
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.Color.Black
        Me.Label272.Name = "Label272"
        Me.Label273.BackColor = System.Drawing.Color.Gainsboro
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.Name = "Label273"
        Me.Label274.BackColor = System.Drawing.Color.Gainsboro
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.Color.Black
        Me.Label274.Name = "Label274"
        Me.Label275.BackColor = System.Drawing.Color.Gainsboro
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.Name = "Label275"
        Me.Label276.BackColor = System.Drawing.Color.Gainsboro
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.Color.Black
        Me.Label276.Name = "Label276"
        Me.Label277.BackColor = System.Drawing.Color.Gainsboro
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.ForeColor = System.Drawing.Color.Black
        Me.Label277.Name = "Label277"
        Me.Label278.BackColor = System.Drawing.Color.Gainsboro
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.ForeColor = System.Drawing.Color.Black
        Me.Label278.Name = "Label278"
        Me.lbl91.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl91, "lbl91")
        Me.lbl91.ForeColor = System.Drawing.Color.Maroon
        Me.lbl91.Name = "lbl91"
        Me.lbl90.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl90, "lbl90")
        Me.lbl90.ForeColor = System.Drawing.Color.Maroon
        Me.lbl90.Name = "lbl90"
        Me.lbl89.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl89, "lbl89")
        Me.lbl89.ForeColor = System.Drawing.Color.Maroon
        Me.lbl89.Name = "lbl89"
        Me.lbl88.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl88, "lbl88")
        Me.lbl88.ForeColor = System.Drawing.Color.Maroon
        Me.lbl88.Name = "lbl88"
        Me.lbl87.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl87, "lbl87")
        Me.lbl87.ForeColor = System.Drawing.Color.Maroon
        Me.lbl87.Name = "lbl87"
        Me.Label232.BackColor = System.Drawing.Color.Gainsboro
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Name = "Label232"
        Me.Label237.BackColor = System.Drawing.Color.Gainsboro
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.Name = "Label237"
        Me.Label243.BackColor = System.Drawing.Color.Gainsboro
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.Name = "Label243"
        Me.lbl86.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl86, "lbl86")
        Me.lbl86.ForeColor = System.Drawing.Color.Maroon
        Me.lbl86.Name = "lbl86"
        Me.lbl85.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl85, "lbl85")
        Me.lbl85.ForeColor = System.Drawing.Color.Maroon
        Me.lbl85.Name = "lbl85"
        Me.lbl84.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl84, "lbl84")
        Me.lbl84.ForeColor = System.Drawing.Color.Maroon
        Me.lbl84.Name = "lbl84"
        Me.lbl83.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl83, "lbl83")
        Me.lbl83.ForeColor = System.Drawing.Color.Maroon
        Me.lbl83.Name = "lbl83"
        Me.lbl82.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl82, "lbl82")
        Me.lbl82.ForeColor = System.Drawing.Color.Maroon
        Me.lbl82.Name = "lbl82"
        Me.lbl81.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl81, "lbl81")
        Me.lbl81.ForeColor = System.Drawing.Color.Maroon
        Me.lbl81.Name = "lbl81"
        Me.lbl80.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl80, "lbl80")
        Me.lbl80.ForeColor = System.Drawing.Color.Maroon
        Me.lbl80.Name = "lbl80"
        Me.lbl79.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl79, "lbl79")
        Me.lbl79.ForeColor = System.Drawing.Color.Maroon
        Me.lbl79.Name = "lbl79"
        Me.Label253.BackColor = System.Drawing.Color.Gainsboro
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.ForeColor = System.Drawing.Color.Black
        Me.Label253.Name = "Label253"
        Me.Label254.BackColor = System.Drawing.Color.Gainsboro
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.Name = "Label254"
        Me.Label255.BackColor = System.Drawing.Color.Gainsboro
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.Name = "Label255"
        Me.Label256.BackColor = System.Drawing.Color.Gainsboro
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.Name = "Label256"
        Me.Label257.BackColor = System.Drawing.Color.Gainsboro
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.Name = "Label257"
        Me.Label258.BackColor = System.Drawing.Color.Gainsboro
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.Name = "Label258"
        Me.Label259.BackColor = System.Drawing.Color.Gainsboro
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.ForeColor = System.Drawing.Color.Black
        Me.Label259.Name = "Label259"
        Me.Label260.BackColor = System.Drawing.Color.Gainsboro
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.ForeColor = System.Drawing.Color.Black
        Me.Label260.Name = "Label260"
        Me.Label261.BackColor = System.Drawing.Color.Gainsboro
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Name = "Label261"
        Me.Label262.BackColor = System.Drawing.Color.Gainsboro
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.Name = "Label262"
        Me.lbl78.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl78, "lbl78")
        Me.lbl78.ForeColor = System.Drawing.Color.Maroon
        Me.lbl78.Name = "lbl78"
        Me.lbl77.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl77, "lbl77")
        Me.lbl77.ForeColor = System.Drawing.Color.Maroon
        Me.lbl77.Name = "lbl77"
        Me.lbl76.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl76, "lbl76")
        Me.lbl76.ForeColor = System.Drawing.Color.Maroon
        Me.lbl76.Name = "lbl76"
        Me.lbl75.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl75, "lbl75")
        Me.lbl75.ForeColor = System.Drawing.Color.Maroon
        Me.lbl75.Name = "lbl75"
        Me.lbl74.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl74, "lbl74")
        Me.lbl74.ForeColor = System.Drawing.Color.Maroon
        Me.lbl74.Name = "lbl74"
        Me.Label148.BackColor = System.Drawing.Color.Gainsboro
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Name = "Label148"
        Me.Label151.BackColor = System.Drawing.Color.Gainsboro
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Name = "Label151"
        Me.Label152.BackColor = System.Drawing.Color.Gainsboro
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Name = "Label152"
        Me.lbl73.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl73, "lbl73")
        Me.lbl73.ForeColor = System.Drawing.Color.Maroon
        Me.lbl73.Name = "lbl73"
        Me.lbl72.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl72, "lbl72")
        Me.lbl72.ForeColor = System.Drawing.Color.Maroon
        Me.lbl72.Name = "lbl72"
        Me.lbl71.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl71, "lbl71")
        Me.lbl71.ForeColor = System.Drawing.Color.Maroon
        Me.lbl71.Name = "lbl71"
        Me.lbl70.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl70, "lbl70")
        Me.lbl70.ForeColor = System.Drawing.Color.Maroon
        Me.lbl70.Name = "lbl70"
        Me.lbl69.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl69, "lbl69")
        Me.lbl69.ForeColor = System.Drawing.Color.Maroon
        Me.lbl69.Name = "lbl69"
        Me.lbl68.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl68, "lbl68")
        Me.lbl68.ForeColor = System.Drawing.Color.Maroon
        Me.lbl68.Name = "lbl68"
        Me.lbl67.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl67, "lbl67")
        Me.lbl67.ForeColor = System.Drawing.Color.Maroon
        Me.lbl67.Name = "lbl67"
        Me.lbl66.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl66, "lbl66")
        Me.lbl66.ForeColor = System.Drawing.Color.Maroon
        Me.lbl66.Name = "lbl66"
        Me.Label201.BackColor = System.Drawing.Color.Gainsboro
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Name = "Label201"
        Me.Label202.BackColor = System.Drawing.Color.Gainsboro
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Name = "Label202"
        Me.Label203.BackColor = System.Drawing.Color.Gainsboro
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Name = "Label203"
        Me.Label207.BackColor = System.Drawing.Color.Gainsboro
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Name = "Label207"
        Me.Label213.BackColor = System.Drawing.Color.Gainsboro
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Name = "Label213"
        Me.Label222.BackColor = System.Drawing.Color.Gainsboro
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Name = "Label222"
        Me.Label223.BackColor = System.Drawing.Color.Gainsboro
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Name = "Label223"
        Me.Label224.BackColor = System.Drawing.Color.Gainsboro
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Name = "Label224"
        Me.Label225.BackColor = System.Drawing.Color.Gainsboro
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Name = "Label225"
        Me.Label226.BackColor = System.Drawing.Color.Gainsboro
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Name = "Label226"
        Me.lbl65.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl65, "lbl65")
        Me.lbl65.ForeColor = System.Drawing.Color.Maroon
        Me.lbl65.Name = "lbl65"
        Me.lbl64.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl64, "lbl64")
        Me.lbl64.ForeColor = System.Drawing.Color.Maroon
        Me.lbl64.Name = "lbl64"
        Me.lbl63.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl63, "lbl63")
        Me.lbl63.ForeColor = System.Drawing.Color.Maroon
        Me.lbl63.Name = "lbl63"
        Me.lbl62.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl62, "lbl62")
        Me.lbl62.ForeColor = System.Drawing.Color.Maroon
        Me.lbl62.Name = "lbl62"
        Me.lbl61.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl61, "lbl61")
        Me.lbl61.ForeColor = System.Drawing.Color.Maroon
        Me.lbl61.Name = "lbl61"
        Me.Label182.BackColor = System.Drawing.Color.Gainsboro
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Name = "Label182"
        Me.Label183.BackColor = System.Drawing.Color.Gainsboro
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Name = "Label183"
        Me.Label184.BackColor = System.Drawing.Color.Gainsboro
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Name = "Label184"
        Me.Label189.BackColor = System.Drawing.Color.Gainsboro
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Name = "Label189"
        Me.Label198.BackColor = System.Drawing.Color.Gainsboro
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Name = "Label198"
        Me.lbl60.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl60, "lbl60")
        Me.lbl60.ForeColor = System.Drawing.Color.Maroon
        Me.lbl60.Name = "lbl60"
        Me.Label200.BackColor = System.Drawing.Color.Gainsboro
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Name = "Label200"
        Me.lbl59.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl59, "lbl59")
        Me.lbl59.ForeColor = System.Drawing.Color.Maroon
        Me.lbl59.Name = "lbl59"
        Me.lbl58.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl58, "lbl58")
        Me.lbl58.ForeColor = System.Drawing.Color.Maroon
        Me.lbl58.Name = "lbl58"
        Me.lbl57.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl57, "lbl57")
        Me.lbl57.ForeColor = System.Drawing.Color.Maroon
        Me.lbl57.Name = "lbl57"
        Me.Label204.BackColor = System.Drawing.Color.Gainsboro
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Name = "Label204"
        Me.Label205.BackColor = System.Drawing.Color.Gainsboro
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Name = "Label205"
        Me.Label206.BackColor = System.Drawing.Color.Gainsboro
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Name = "Label206"
        Me.lbl56.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl56, "lbl56")
        Me.lbl56.ForeColor = System.Drawing.Color.Maroon
        Me.lbl56.Name = "lbl56"
        Me.Label208.BackColor = System.Drawing.Color.Gainsboro
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Name = "Label208"
        Me.lbl55.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl55, "lbl55")
        Me.lbl55.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
