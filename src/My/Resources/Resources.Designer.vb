Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DiscoverySnapshot.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_exit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;strong&gt;New Usage Policy Implementation Date&lt;/strong&gt;:At
        '''  this point of the implementation phase, you have done your due diligence and executed steps to control software
        '''  and data. This is really important. Management has “boiled the frog” and has had the opportunity to implement a
        '''  new Usage Policy. This policy should spell out how your firm uses software and should give direction on usage of the
        '''  firm’s data. A policy is critical because it affirms the &quot;Intent&quot; of management and requires act [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AccUsePol() As String
            Get
                Return ResourceManager.GetString("AccUsePol", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 
        '''      - &lt;strong&gt;Usage Policy Implementation Date&lt;/strong&gt; – The phase implementation phase spells
        '''  out management’s intent, which is the communication of how they want software and data to be used across the firm.
        '''  Very few firms have “Usage Policies”, and the usage policy’s content aside, the mere fact that you have one can
        '''  satisfy a large majority of your acc [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AccUsePolImmediate() As String
            Get
                Return ResourceManager.GetString("AccUsePolImmediate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Add Logo Link to results.
        '''</summary>
        Friend ReadOnly Property AddLogo() As String
            Get
                Return ResourceManager.GetString("AddLogo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Advisory Note: This report stipulates audit review of an average of three bare-metal computers per month over a year&apos;s time.
        '''</summary>
        Friend ReadOnly Property AdvisoryNote() As String
            Get
                Return ResourceManager.GetString("AdvisoryNote", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No,.
        '''</summary>
        Friend ReadOnly Property answerNo() As String
            Get
                Return ResourceManager.GetString("answerNo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Yes, (opens in new window for the purpose of HTMLr report.).
        '''</summary>
        Friend ReadOnly Property answerYes() As String
            Get
                Return ResourceManager.GetString("answerYes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Customizing the New Reports&lt;/strong&gt; – Management is supportive of your decision regarding management of your firm’s software and has committed to the allocation of time, resources, and money to get the initiative wrapped up. You can modify the information to be displayed in both reports by clicking the check boxes. Additionally, you have the ability to add your firm’s logo to the HTML report. The logo must be an .a [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice1() As String
            Get
                Return ResourceManager.GetString("AuditAdvice1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Control the Spread&lt;/strong&gt; – One should appreciate how effective their software control measures really are during the initial audit. Once completed and discovered, you will re-run this audit and compare this audits findings to the modification date of the original audit to actually determine how much illegal software and data is on your network. Make this determinat [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice2() As String
            Get
                Return ResourceManager.GetString("AuditAdvice2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Cost Selling&lt;/strong&gt; – You could relay the report to select directors and management in an effort to explain to them how your software control initiative is getting implemented. You will find that reporting audit outcomes helps &quot;sell&quot; solutions and gives great ideas on how to effectively control and minimize risk to the firm.. [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice3() As String
            Get
                Return ResourceManager.GetString("AuditAdvice3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Is “Cost of Compliance” Very Expensive&lt;/strong&gt;? – You need to know what your “Cost of Compliance” is moving forward. This simple chart helps to identify potential cost saving leading to a very favorable recurring monthly spend for managed services–the “Cost of Compliance”. This calculation is also fed into the overall “Managed Services Value Proposition” and provides a forward cost of compliance for the fir [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice4() As String
            Get
                Return ResourceManager.GetString("AuditAdvice4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Reporting on Original Audit Results&lt;/strong&gt; – Finally, and perhaps most importantly, you want to make sure you communicate your findings to peers and management. Don&apos;t wait to run another audit at a later date before you relay some of the findings from your original audit discovery. It always looks good when senior level management is shown results... even if they do not want more than a casual review of you&apos;r [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice5() As String
            Get
                Return ResourceManager.GetString("AuditAdvice5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Table Pinned Cost Calculation&lt;/strong&gt; – To fully understand what your Cost of Compliance is in terms of a recurring monthly spend from now on (Managed Service subscription) you need to consider what the current cost is to save files as they are now. Discovery conducts a quick assessment of all assets and data &quot;as&quot; is and applies an average cost to store files and folders in the table titled &quot;Pinned Cos [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice6() As String
            Get
                Return ResourceManager.GetString("AuditAdvice6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Migration Analysis and Cost of Compliance Evaluation&lt;/strong&gt; – Understand that you are not home free and that your Cost of Compliance will not go down until the majority of computers has been inventoried and migrated off of the Local Area Network (LAN). In the meantime just concentrate on making sure you have discovered everything and rallied the crew to report whatever is requested of them.
        '''  This phase will cause [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property AuditAdvice7() As String
            Get
                Return ResourceManager.GetString("AuditAdvice7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property auditbtn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("auditbtn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property auditico() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("auditico", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;em&gt;.
        '''</summary>
        Friend ReadOnly Property BlackOnYellow() As String
            Get
                Return ResourceManager.GetString("BlackOnYellow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;td class=&quot;style1&quot;&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property BoldBlack() As String
            Get
                Return ResourceManager.GetString("BoldBlack", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;font color=&quot;green&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property BoldBlackGreen() As String
            Get
                Return ResourceManager.GetString("BoldBlackGreen", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;font color=&quot;grey&quot;&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property BoldBlackGrey() As String
            Get
                Return ResourceManager.GetString("BoldBlackGrey", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;Font color=&quot;BLUE&quot;&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property BoldBlue() As String
            Get
                Return ResourceManager.GetString("BoldBlue", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;em&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property BoldWhite() As String
            Get
                Return ResourceManager.GetString("BoldWhite", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clear", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/table&gt;.
        '''</summary>
        Friend ReadOnly Property CloseTable() As String
            Get
                Return ResourceManager.GetString("CloseTable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;table border=&quot;1&quot; cellpadding=&quot;5&quot; width=&quot;100%&quot; cellspacing=&quot;0&quot;&gt;
        '''  &lt;tr bgcolor=&quot;#FFFFFF&quot;&gt;
        '''    &lt;td width=&quot;20%&quot;&gt;&lt;strong&gt;File Name&lt;/strong&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;5%&quot;&gt;&lt;strong&gt;Priority&lt;/strong&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;30%&quot;&gt;&lt;font colo=&quot;green&quot;&gt;&lt;strong&gt;Policy Description&lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''    &lt;td&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;File Path&lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''  &lt;/tr&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnHeader1() As String
            Get
                Return ResourceManager.GetString("ColumnHeader1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;tr&gt;
        '''  &lt;td width=&quot;25%&quot;&gt;&lt;strong&gt;File Name&lt;/strong&gt;&lt;/td&gt;
        '''  &lt;td width=&quot;5%&quot;&gt;&lt;strong&gt;Priority&lt;/strong&gt;&lt;/td&gt;
        '''  &lt;td width=&quot;30%&quot;&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;Policy Description&lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''  &lt;td&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;File Path&lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''&lt;/tr&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnHeader2() As String
            Get
                Return ResourceManager.GetString("ColumnHeader2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;tr bgcolor=&quot;#FFFFFF&quot;&gt;
        '''    &lt;td width=&quot;20%&quot;&gt;&lt;strong&gt;Application&lt;/strong&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;22%&quot;&gt;&lt;strong&gt; Front End Installer Path&lt;/strong&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;23%&quot;&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;Company &lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;30%&quot;&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;Setup Path, if Found&lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;
        '''    &lt;td width=&quot;5%&quot;&gt;&lt;strong&gt;Front End Installer Size&lt;/strong&gt;&lt;/td&gt;
        '''  &lt;/tr&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnHeader3() As String
            Get
                Return ResourceManager.GetString("ColumnHeader3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Type Name.
        '''</summary>
        Friend ReadOnly Property ColumnHeader4() As String
            Get
                Return ResourceManager.GetString("ColumnHeader4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Names Start With.
        '''</summary>
        Friend ReadOnly Property ColumnHeader5() As String
            Get
                Return ResourceManager.GetString("ColumnHeader5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot; colspan=&quot;3&quot; bgcolor=&quot;#FF8080&quot;&gt;&lt;font color=&quot;white&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnSpan301() As String
            Get
                Return ResourceManager.GetString("ColumnSpan301", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot; colspan=&quot;3&quot;&gt; &lt;font colr=&quot;black&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnSpan301WhiteBG() As String
            Get
                Return ResourceManager.GetString("ColumnSpan301WhiteBG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot; colspan=&quot;4&quot; bgcolor=&quot;#FF8080&quot;&gt;&lt;font color=&quot;white&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnSpan4() As String
            Get
                Return ResourceManager.GetString("ColumnSpan4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot; colspan=&quot;4&quot;&gt; &lt;font colr=&quot;black&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnSpan401() As String
            Get
                Return ResourceManager.GetString("ColumnSpan401", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot; colspan=&quot;4&quot;&gt; &lt;font colr=&quot;black&quot;&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property ColumnSpan401WhiteBG() As String
            Get
                Return ResourceManager.GetString("ColumnSpan401WhiteBG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Date of Audit,.
        '''</summary>
        Friend ReadOnly Property csvAuditDate() As String
            Get
                Return ResourceManager.GetString("csvAuditDate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of AVI Files Found.
        '''</summary>
        Friend ReadOnly Property csvAvisCounted() As String
            Get
                Return ResourceManager.GetString("csvAvisCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of BMPs Found,.
        '''</summary>
        Friend ReadOnly Property csvBmpsCounted() As String
            Get
                Return ResourceManager.GetString("csvBmpsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to  File Name, Size, Description, Internal Name, Language, Original Filename, Product Name, Product Version, Digital Signature,.
        '''</summary>
        Friend ReadOnly Property csvColumnHeader() As String
            Get
                Return ResourceManager.GetString("csvColumnHeader", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to COM Components Found on This Machine:.
        '''</summary>
        Friend ReadOnly Property csvComCount() As String
            Get
                Return ResourceManager.GetString("csvComCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to DLLs Found on This Machine:.
        '''</summary>
        Friend ReadOnly Property csvDLLCount() As String
            Get
                Return ResourceManager.GetString("csvDLLCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Dynamic Link Libraries,.
        '''</summary>
        Friend ReadOnly Property csvDllTitle() As String
            Get
                Return ResourceManager.GetString("csvDllTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Executables (.exe files) Found on This Machine:.
        '''</summary>
        Friend ReadOnly Property csvExeCount() As String
            Get
                Return ResourceManager.GetString("csvExeCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Executables,.
        '''</summary>
        Friend ReadOnly Property csvExeTitle() As String
            Get
                Return ResourceManager.GetString("csvExeTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Font Files Found on This Machine:.
        '''</summary>
        Friend ReadOnly Property csvFontCount() As String
            Get
                Return ResourceManager.GetString("csvFontCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ,Font Files.
        '''</summary>
        Friend ReadOnly Property csvFontTitle() As String
            Get
                Return ResourceManager.GetString("csvFontTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of Gif Files Found on This Machine: ,.
        '''</summary>
        Friend ReadOnly Property csvGifsCounted() As String
            Get
                Return ResourceManager.GetString("csvGifsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Hardware Snapshot,.
        '''</summary>
        Friend ReadOnly Property csvHardwareReport() As String
            Get
                Return ResourceManager.GetString("csvHardwareReport", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of Images Found on This Machine,.
        '''</summary>
        Friend ReadOnly Property csvImagesCount() As String
            Get
                Return ResourceManager.GetString("csvImagesCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Image Files,.
        '''</summary>
        Friend ReadOnly Property csvImagesTitle() As String
            Get
                Return ResourceManager.GetString("csvImagesTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of  JPG Files Found,.
        '''</summary>
        Friend ReadOnly Property csvJpgsCounted() As String
            Get
                Return ResourceManager.GetString("csvJpgsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Snapshot,.
        '''</summary>
        Friend ReadOnly Property csvMainHeader() As String
            Get
                Return ResourceManager.GetString("csvMainHeader", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of MOV Files,.
        '''</summary>
        Friend ReadOnly Property csvMovsCounted() As String
            Get
                Return ResourceManager.GetString("csvMovsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of MP3 Files Found,.
        '''</summary>
        Friend ReadOnly Property csvMp34Counted() As String
            Get
                Return ResourceManager.GetString("csvMp34Counted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of MPEG Files Found,.
        '''</summary>
        Friend ReadOnly Property csvMpgsCounted() As String
            Get
                Return ResourceManager.GetString("csvMpgsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to OCX Components Found on This Machine:.
        '''</summary>
        Friend ReadOnly Property csvOcxCount() As String
            Get
                Return ResourceManager.GetString("csvOcxCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Registry Snapshot,.
        '''</summary>
        Friend ReadOnly Property csvRegistryReport() As String
            Get
                Return ResourceManager.GetString("csvRegistryReport", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Name of Report,.
        '''</summary>
        Friend ReadOnly Property csvReportName() As String
            Get
                Return ResourceManager.GetString("csvReportName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of SCR Files,.
        '''</summary>
        Friend ReadOnly Property csvScrsCounted() As String
            Get
                Return ResourceManager.GetString("csvScrsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Discovery Results,.
        '''</summary>
        Friend ReadOnly Property csvSnapshotAuditReport() As String
            Get
                Return ResourceManager.GetString("csvSnapshotAuditReport", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Path, Number of Files, Folder Quota,.
        '''</summary>
        Friend ReadOnly Property csvSnapshotColumnHeader() As String
            Get
                Return ResourceManager.GetString("csvSnapshotColumnHeader", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File &apos;Sizer&apos; Report,.
        '''</summary>
        Friend ReadOnly Property csvSnapshotHeader() As String
            Get
                Return ResourceManager.GetString("csvSnapshotHeader", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of Sound Files Found on This Machine,.
        '''</summary>
        Friend ReadOnly Property csvSoundsCount() As String
            Get
                Return ResourceManager.GetString("csvSoundsCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Sounds,.
        '''</summary>
        Friend ReadOnly Property csvSoundsTitle() As String
            Get
                Return ResourceManager.GetString("csvSoundsTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of TIF Files,.
        '''</summary>
        Friend ReadOnly Property csvTifsCounted() As String
            Get
                Return ResourceManager.GetString("csvTifsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of Videos Found on This Machine,.
        '''</summary>
        Friend ReadOnly Property csvVideosCount() As String
            Get
                Return ResourceManager.GetString("csvVideosCount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Videos,.
        '''</summary>
        Friend ReadOnly Property csvVideoTitle() As String
            Get
                Return ResourceManager.GetString("csvVideoTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number of Waves Found,.
        '''</summary>
        Friend ReadOnly Property csvWavsCounted() As String
            Get
                Return ResourceManager.GetString("csvWavsCounted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Creating Full Report.
        '''</summary>
        Friend ReadOnly Property csvWriteFullReport() As String
            Get
                Return ResourceManager.GetString("csvWriteFullReport", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DiscoveryAudit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DiscoveryAudit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Do Not Install&lt;/strong&gt; – Then there are the programs that are turned to collect and disseminate your firm’s data and even arrange for additional programs, meant to cause harm, to get installed on your computer without your knowledge. Not only are these programs not a good idea, they are likely going to install themselves through some kind of “boilerplate” install vehicle on your computer. Be sure to document these for later removal when you get into that phase.
        ''' [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property DoNotInstall() As String
            Get
                Return ResourceManager.GetString("DoNotInstall", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Do Not Install&lt;/strong&gt; – Then there are the programs that are turned to collect and disseminate your firm’s data and even arrange for additional programs, meant to cause harm, to get installed on your computer without your knowlegde. Not only are these programs not a good idea, they are likely going to install themselves through some kind of “boilerplate” install vehicle on your computer. Be sure to document these for later removal when you get into that phase.
        ''' [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property DoNotInstall2() As String
            Get
                Return ResourceManager.GetString("DoNotInstall2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/strong&gt;&lt;/font&gt;&lt;/td&gt;.
        '''</summary>
        Friend ReadOnly Property EndBoldColumnFont() As String
            Get
                Return ResourceManager.GetString("EndBoldColumnFont", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/p&gt;&lt;/td&gt;.
        '''</summary>
        Friend ReadOnly Property EndColumnPara() As String
            Get
                Return ResourceManager.GetString("EndColumnPara", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/strong&gt;&lt;/h3&gt;.
        '''</summary>
        Friend ReadOnly Property EndH3() As String
            Get
                Return ResourceManager.GetString("EndH3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/font&gt;
        '''&lt;/body&gt;
        '''&lt;/html&gt;.
        '''</summary>
        Friend ReadOnly Property EndHTML() As String
            Get
                Return ResourceManager.GetString("EndHTML", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/font&gt;&lt;/td&gt;.
        '''</summary>
        Friend ReadOnly Property EndPlainColumnFont() As String
            Get
                Return ResourceManager.GetString("EndPlainColumnFont", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/em&gt;&lt;/talign=&quot;left&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property EndRowFont() As String
            Get
                Return ResourceManager.GetString("EndRowFont", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exporting Snapshot Results to a CSV File.
        '''</summary>
        Friend ReadOnly Property ExportingCSV() As String
            Get
                Return ResourceManager.GetString("ExportingCSV", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exporting results to an HTML File.
        '''</summary>
        Friend ReadOnly Property ExportingHTML() As String
            Get
                Return ResourceManager.GetString("ExportingHTML", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Build.
        '''</summary>
        Friend ReadOnly Property fileBuildPart() As String
            Get
                Return ResourceManager.GetString("fileBuildPart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Comments.
        '''</summary>
        Friend ReadOnly Property fileComments() As String
            Get
                Return ResourceManager.GetString("fileComments", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Company Name.
        '''</summary>
        Friend ReadOnly Property fileCompanyName() As String
            Get
                Return ResourceManager.GetString("fileCompanyName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Hidden files and folders aren&apos;t included in report., exists.
        '''</summary>
        Friend ReadOnly Property FileCountHidden() As String
            Get
                Return ResourceManager.GetString("FileCountHidden", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Creation Date.
        '''</summary>
        Friend ReadOnly Property fileCreationDate() As String
            Get
                Return ResourceManager.GetString("fileCreationDate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Description.
        '''</summary>
        Friend ReadOnly Property fileDescription() As String
            Get
                Return ResourceManager.GetString("fileDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to fileName.
        '''</summary>
        Friend ReadOnly Property filefileName() As String
            Get
                Return ResourceManager.GetString("filefileName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Html Files (*.html)|*.html|csv File (*.csv)|*.csv.
        '''</summary>
        Friend ReadOnly Property FileFilter() As String
            Get
                Return ResourceManager.GetString("FileFilter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to csv File (*.csv)|*.csv.
        '''</summary>
        Friend ReadOnly Property FileFiltercsv() As String
            Get
                Return ResourceManager.GetString("FileFiltercsv", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Name.
        '''</summary>
        Friend ReadOnly Property fileFullName() As String
            Get
                Return ResourceManager.GetString("fileFullName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Hidden Property.
        '''</summary>
        Friend ReadOnly Property fileHiddenProperty() As String
            Get
                Return ResourceManager.GetString("fileHiddenProperty", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Internal Name.
        '''</summary>
        Friend ReadOnly Property fileInternalName() As String
            Get
                Return ResourceManager.GetString("fileInternalName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Language.
        '''</summary>
        Friend ReadOnly Property fileLanguage() As String
            Get
                Return ResourceManager.GetString("fileLanguage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Last Access.
        '''</summary>
        Friend ReadOnly Property fileLastAccess() As String
            Get
                Return ResourceManager.GetString("fileLastAccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Last Write.
        '''</summary>
        Friend ReadOnly Property fileLastWrite() As String
            Get
                Return ResourceManager.GetString("fileLastWrite", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Legal Copyright.
        '''</summary>
        Friend ReadOnly Property fileLegalCopyright() As String
            Get
                Return ResourceManager.GetString("fileLegalCopyright", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Legal Trademarks.
        '''</summary>
        Friend ReadOnly Property fileLegalTrademarks() As String
            Get
                Return ResourceManager.GetString("fileLegalTrademarks", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Size.
        '''</summary>
        Friend ReadOnly Property fileLength() As String
            Get
                Return ResourceManager.GetString("fileLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Major Part.
        '''</summary>
        Friend ReadOnly Property fileMajorPart() As String
            Get
                Return ResourceManager.GetString("fileMajorPart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minor Part.
        '''</summary>
        Friend ReadOnly Property fileMinorPart() As String
            Get
                Return ResourceManager.GetString("fileMinorPart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Original Filename.
        '''</summary>
        Friend ReadOnly Property fileOriginalFilename() As String
            Get
                Return ResourceManager.GetString("fileOriginalFilename", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Path.
        '''</summary>
        Friend ReadOnly Property filePath() As String
            Get
                Return ResourceManager.GetString("filePath", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Private Build.
        '''</summary>
        Friend ReadOnly Property filePrivateBuild() As String
            Get
                Return ResourceManager.GetString("filePrivateBuild", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Private Part.
        '''</summary>
        Friend ReadOnly Property filePrivatePart() As String
            Get
                Return ResourceManager.GetString("filePrivatePart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Product Name.
        '''</summary>
        Friend ReadOnly Property fileProductName() As String
            Get
                Return ResourceManager.GetString("fileProductName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Product Version.
        '''</summary>
        Friend ReadOnly Property fileProductVersion() As String
            Get
                Return ResourceManager.GetString("fileProductVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Properties.
        '''</summary>
        Friend ReadOnly Property filePropertiesTitle() As String
            Get
                Return ResourceManager.GetString("filePropertiesTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Nothing exists in this Field.
        '''</summary>
        Friend ReadOnly Property filePropertyNothing() As String
            Get
                Return ResourceManager.GetString("filePropertyNothing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Read Only Property.
        '''</summary>
        Friend ReadOnly Property fileReadOnlyProperty() As String
            Get
                Return ResourceManager.GetString("fileReadOnlyProperty", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Special Build.
        '''</summary>
        Friend ReadOnly Property fileSpecialBuild() As String
            Get
                Return ResourceManager.GetString("fileSpecialBuild", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to System Property.
        '''</summary>
        Friend ReadOnly Property fileSystemProperty() As String
            Get
                Return ResourceManager.GetString("fileSystemProperty", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Version.
        '''</summary>
        Friend ReadOnly Property fileVersion() As String
            Get
                Return ResourceManager.GetString("fileVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;table width=&quot;100%&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property HTMLHeader1() As String
            Get
                Return ResourceManager.GetString("HTMLHeader1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;tr&gt;
        '''&lt;td width=&quot;74%&quot;&gt;&lt;p&gt;&lt;img border=&quot;0&quot; hspace=&quot;5&quot; src=&quot;.
        '''</summary>
        Friend ReadOnly Property HTMLHeader2() As String
            Get
                Return ResourceManager.GetString("HTMLHeader2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot;&gt;&lt;!--webbot bot=&quot;SaveResults&quot; startspan --&gt;&lt;!--webbot bot=&quot;SaveResults&quot; s.
        '''</summary>
        Friend ReadOnly Property HTMLHeader3() As String
            Get
                Return ResourceManager.GetString("HTMLHeader3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;td width=&quot;31%&quot;&gt;&lt;p&gt;&lt;font color=&quot;green&quot;&gt; 	&lt;font size=&quot;1&quot;&gt;&amp;nbsp;&amp;nbsp; &lt;b&gt;AUDIT RESULTS&lt;/b&gt; &lt;/font&gt;&lt;a href=&quot;&gt;&lt;/a&gt;&lt;a href=&quot;aboutus/index.htm&quot;&gt;&lt;/a&gt;&lt;a href=&quot;&gt;&lt;/a&gt;&lt;/font&gt;&lt;/td&gt;
        '''&lt;td width=&quot;100%&quot; align=&quot;right&quot;&gt;&lt;font size=&quot;1&quot; color=&quot;#FFFFFF&quot;&gt;Date:  &lt;/font&gt;.
        '''</summary>
        Friend ReadOnly Property HTMLHeader4() As String
            Get
                Return ResourceManager.GetString("HTMLHeader4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &quot;/&gt;&lt;font face=&quot;Arial&quot; size=&quot;1&quot; color=&quot;#CC0000&quot;&gt;&lt;!--webbot bot=&quot;SaveResults&quot; endspan --&gt;  &lt;/font&gt;
        '''&lt;/td&gt;
        '''&lt;/tr&gt;
        '''  &lt;/table&gt;
        '''&lt;font face=&quot;Arial&quot; size=&quot;1&quot; color=&quot;#666666&quot;&gt;&lt;/font&gt;
        '''&lt;h3&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property HTMLStr() As String
            Get
                Return ResourceManager.GetString("HTMLStr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;/br&gt;.
        '''</summary>
        Friend ReadOnly Property LineBreakHTML() As String
            Get
                Return ResourceManager.GetString("LineBreakHTML", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;META HTTP-EQUIV=&quot;Content-Type&quot; CONTENT=&quot;text/html; charset=ISO-8859-1&quot;&gt;.
        '''</summary>
        Friend ReadOnly Property MetaEquiv() As String
            Get
                Return ResourceManager.GetString("MetaEquiv", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to -If Manual, create a fake user account and use it solely to run all computer management tasks; including domain management tasks. Place the account in administrative groups as an administrator or domain administrator and give that account the Windows booster thrust rather than adding your normal privileged user account. Be sure to develop a way to protect this &quot;Booster Account&quot; as this is an account you can not afford to lose access to. At least a [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property NextStep1() As String
            Get
                Return ResourceManager.GetString("NextStep1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - Consider continuing in favor of Managed Services or Manually accounting for moving the ground zero audit and this audit into your a/r system for billing. Maintain a running log of all backup results. If your illegal content audit needs attention, send this report to management and ask them how they want to move forward. Try not to ask for permission... though it is a good idea to gain permission to get the ball rolling.  Be advised that a good relationship with management include. [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property NextStep2() As String
            Get
                Return ResourceManager.GetString("NextStep2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - Take action on your findings.  During the discovery process, it might become obvious that certain measures need to be taken immediately. If this is the case and you discover software that could be adversely affecting your relationship with management or client... don&apos;t wait. Get on it right away as part of good control and practice. You never know what the future holds and sometimes things could change literally overnight risking your client relationship. etc.. Move to m [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property NextStep3() As String
            Get
                Return ResourceManager.GetString("NextStep3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;table border=&quot;1&quot; cellpadding=&quot;5&quot; width=&quot;100%&quot; cellspacing=&quot;0&quot;&gt;
        '''  &lt;tr bgcolor=&quot;#FFFFFF&quot;&gt;
        '''    &lt;td&gt;&lt;font color=&quot;green&quot;&gt;&lt;strong&gt;.
        '''</summary>
        Friend ReadOnly Property OneColumn() As String
            Get
                Return ResourceManager.GetString("OneColumn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openfile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openfile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PCPROFILE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PCPROFILE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to empty Timestamped_.
        '''</summary>
        Friend ReadOnly Property PlainTextEnd() As String
            Get
                Return ResourceManager.GetString("PlainTextEnd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Time StampedT Ext Log.
        '''</summary>
        Friend ReadOnly Property PlainTextStart() As String
            Get
                Return ResourceManager.GetString("PlainTextStart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 1 - Locate the &apos;Unauthorized Software and Data &apos; report in your exported reports folder. In the &apos;Description&apos; column, look for software and data that is accessible by your company. See if you can find a copy of this software on your shelf or perhaps on the desktop of a computer that you have managed for some time. These items should be considered for migration.
        '''
        '''.
        '''</summary>
        Friend ReadOnly Property prgTitleBar1() As String
            Get
                Return ResourceManager.GetString("prgTitleBar1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 2 - Sort the Unauthorized Data report by the &apos;File Path&apos; column. Using the index number in the list, locate a computer or office where many of the files requiring migration reside. Proceed to that computer or office and prepare to take pictures and inventory software in favor of migration.
        '''
        '''.
        '''</summary>
        Friend ReadOnly Property prgTitleBar2() As String
            Get
                Return ResourceManager.GetString("prgTitleBar2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 3.
        '''</summary>
        Friend ReadOnly Property prgTitleBar3() As String
            Get
                Return ResourceManager.GetString("prgTitleBar3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 4.
        '''</summary>
        Friend ReadOnly Property prgTitleBar4() As String
            Get
                Return ResourceManager.GetString("prgTitleBar4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 5.
        '''</summary>
        Friend ReadOnly Property prgTitleBar5() As String
            Get
                Return ResourceManager.GetString("prgTitleBar5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Step 6.
        '''</summary>
        Friend ReadOnly Property prgTitleBar6() As String
            Get
                Return ResourceManager.GetString("prgTitleBar6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Illegal Data Migration Instructions.
        '''</summary>
        Friend ReadOnly Property prgTitleBar7() As String
            Get
                Return ResourceManager.GetString("prgTitleBar7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to - &lt;strong&gt;Random Audits&lt;/strong&gt; – In some industries, random audits can be required. You want to keep a notebook and log each computer that randomly gets audited and the contractor's response. Next, you want to run a copy of not only this audit but also the original, using the original audit modification date to discover modified files. Are they the same or more modified files found? Run both reports a few months apart to make s [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property RandomAudits() As String
            Get
                Return ResourceManager.GetString("RandomAudits", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string for the report's footer.
        '''</summary>
        Friend ReadOnly Property SYTATROCopyright() As String
            Get
                Return ResourceManager.GetString("SYTATROCopyright", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;table border=&quot;1&quot; cellpadding=&quot;5&quot; width=&quot;100%&quot; cellspacing=&quot;0&quot;&gt;
        '''  &lt;tr bgcolor=&quot;#FFFFFF&quot;&gt;
        '''    &lt;td width=&quot;20%&quot;&gt;&lt;strong&gt;File Name&lt;/strong&gt;:&lt;/td&gt;
        '''    &lt;td width=&quot;5%&quot;&gt;&lt;strong&gt;Priority&lt;/strong&gt;:&lt;/td&gt;
        '''    &lt;td width=&quot;30%&quot;&gt;&lt;strong&gt;Policy Description&lt;/strong&gt;:&lt;/td&gt;
        '''    &lt;td&gt;&lt;strong&gt;File Path&lt;/strong&gt;:&lt;/td&gt;
        '''  &lt;/tr&gt;.
        '''</summary>
        Friend ReadOnly Property TableDefinition() As String
            Get
                Return ResourceManager.GetString("TableDefinition", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to WARNING - &lt;strong&gt;Unsupported Software Red Flag&lt;/strong&gt; – Many software programs installed say they are upgrading (and they are paid upgrades) when in-fact they are upgrading nothing... they actually install software that has not been purchased on the computer to which you have paid the company to upgrade. Before you migrate to anything, be sure that if it is software that should be controlled and protected; that you make sure the file is available in one pl [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property WarningNote() As String
            Get
                Return ResourceManager.GetString("WarningNote", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
