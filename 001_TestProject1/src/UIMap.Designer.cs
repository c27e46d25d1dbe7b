namespace TestProject1
{
    using System;
    using System.CodeDom.Compiler;
    using System.Drawing;
    using System.Windows.Input;
    using Microsoft.VisualStudio.TestTools.UITest.Extension;
    using Microsoft.VisualStudio.TestTools.UITesting;
    using Microsoft.VisualStudio.TestTools.UITesting.WinControls;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    using Microsoft.VisualStudio.TestTools.UITesting.HtmlControls;
    using Keyboard = Microsoft.VisualStudio.TestTools.UITesting.Keyboard;
    using Mouse = Microsoft.VisualStudio.TestTools.UITesting.Mouse;
    using MouseButtons = System.Windows.Forms.MouseButtons;


    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIMap
    {
        RecordedMethod_StartWinRegnerParams mRecordedMethod_StartWinRegnerParams;
        RecordedMethod_ADDParams mRecordedMethod_ADDParams;
        AssertMethod1ExpectedValues mAssertMethod1ExpectedValues;

        public  void RecordedMethod_StartWinRegner()
        {
            #region Variable Declarations
            WinButton uIStartButton = this.UIStartWindow.UIStartButton;
            WinMenuItem uIKørMenuItem = this.UIMenuenStartWindow.UIItemWindow.UIMenuenStartClient.UIKørMenuItem;
            WinComboBox uIÅbnComboBox = this.UIKørWindow.UIItemWindow.UIÅbnComboBox;

            WinButton uIOKButton = this.UIKørWindow.UIOKWindow.UIOKButton;

            #endregion // Variable Declarations

            // Click 'Start' button
            Mouse.Click(uIStartButton, new Point(19, 33));

            // Click 'Kør...' menu item
            Mouse.Click(uIKørMenuItem, new Point(26, 14));

            // Select 'D:\__VELVATIX_Test_2011_Efteraar\uge 41\RegneWindowsFormsApplication.exe\RegneWindowsFormsApplication.exe' in 'Åbn:' combo box
            uIÅbnComboBox.EditableItem = this.RecordedMethod_StartWinRegnerParams.UIÅbnComboBoxEditableItem;

            // Click 'OK' button
            Mouse.Click(uIOKButton, new Point(46, 14));
            }

        public void RecordedMethod_ADD()
        {
            #region Variable Declarations
            WinEdit uITbxTal1Edit = this.UIRegneFormWindow.UITbxTal1Window.UITbxTal1Edit;
            WinEdit uITbxTal2Edit = this.UIRegneFormWindow.UITbxTal2Window.UITbxTal2Edit;
            WinButton uIItemButton = this.UIRegneFormWindow.UIItemWindow.UIItemButton;

            #endregion // Variable Declarations

            // Type '12' in 'tbxTal1' text box
            uITbxTal1Edit.Text = this.RecordedMethod_ADDParams.UITbxTal1EditText;

            // Type '{Tab}' in 'tbxTal1' text box
            Keyboard.SendKeys(uITbxTal1Edit, this.RecordedMethod_ADDParams.UITbxTal1EditSendKeys, ModifierKeys.None);

            // Type '7' in 'tbxTal2' text box
            uITbxTal2Edit.Text = this.RecordedMethod_ADDParams.UITbxTal2EditText;

            // Click '+' button
            Mouse.Click(uIItemButton, new Point(14, 15));
        }

        public void RecordedMethod1()
        {
            #region Variable Declarations
            WinEdit uITbxResultatEdit = this.UIRegneFormWindow.UITbxResultatWindow.UITbxResultatEdit;
          
            #endregion // Variable Declarations

            // Double-Click 'tbxResultat' text box
            Mouse.DoubleClick(uITbxResultatEdit, new Point(49, 2));
        }


        public void AssertMethod1()
        {
            #region Variable Declarations
            WinEdit uITbxResultatEdit = this.UIRegneFormWindow.UITbxResultatWindow.UITbxResultatEdit;
            #endregion // Variable Declarations

            // Verify that the 'Text' property of 'tbxResultat' text box equals '19,0000'
            Assert.AreEqual(this.AssertMethod1ExpectedValues.UITbxResultatEditText, uITbxResultatEdit.Text);
        }

        #region Properties
        public virtual RecordedMethod_StartWinRegnerParams RecordedMethod_StartWinRegnerParams
        {
            get
            {
                if ((this.mRecordedMethod_StartWinRegnerParams == null))
                {
                    this.mRecordedMethod_StartWinRegnerParams = new RecordedMethod_StartWinRegnerParams();
                }
                return this.mRecordedMethod_StartWinRegnerParams;
            }
        }

        public virtual RecordedMethod_ADDParams RecordedMethod_ADDParams
        {
            get
            {
                if ((this.mRecordedMethod_ADDParams == null))
                {
                    this.mRecordedMethod_ADDParams = new RecordedMethod_ADDParams();
                }
                return this.mRecordedMethod_ADDParams;
            }
        }


        public virtual AssertMethod1ExpectedValues AssertMethod1ExpectedValues
        {
            get
            {
                if ((this.mAssertMethod1ExpectedValues == null))
                {
                    this.mAssertMethod1ExpectedValues = new AssertMethod1ExpectedValues();
                }
                return this.mAssertMethod1ExpectedValues;
            }
        }

        UIStartWindow mUIStartWindow;

        public UIStartWindow UIStartWindow
        {
            get
            {
                if ((this.mUIStartWindow == null))
                {
                    this.mUIStartWindow = new UIStartWindow();
                }
                return this.mUIStartWindow;
            }
        }
        
        UIMenuenStartWindow mUIMenuenStartWindow;
        
        public UIMenuenStartWindow UIMenuenStartWindow
        {
            get
            {
                if ((this.mUIMenuenStartWindow == null))
                {
                    this.mUIMenuenStartWindow = new UIMenuenStartWindow();
                }
                return this.mUIMenuenStartWindow;
            }
        }


        UIKørWindow mUIKørWindow;
        
        public UIKørWindow UIKørWindow
        {
            get
            {
                if ((this.mUIKørWindow == null))
                {
                    this.mUIKørWindow = new UIKørWindow();
                }
                return this.mUIKørWindow;
            }
        }

        UIRegneFormWindow mUIRegneFormWindow;
        
        public UIRegneFormWindow UIRegneFormWindow
        {
            get
            {
                if ((this.mUIRegneFormWindow == null))
                {
                    this.mUIRegneFormWindow = new UIRegneFormWindow();
                }
                return this.mUIRegneFormWindow;
            }
        }
  
        #endregion
    }
    
    /// <summary>
    /// Parameters to be passed into 'RecordedMethod_StartWinRegner'
    /// </summary>
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class RecordedMethod_StartWinRegnerParams
    {
        
        #region Fields
        /// <summary>
        /// Select 'D:\\__VELVATIX_Test_2011_Efteraar\\uge 41\\RegneWindowsFormsApplication.exe\\RegneWindowsFormsApplication.exe' in 'Åbn:' combo box
        /// </summary>
        public string UIÅbnComboBoxEditableItem = "D:\\__VELVATIX_Test_2011_Efteraar\\uge 41\\RegneWindowsFormsApplication.exe\\RegneWindowsFormsApplication.exe";
        #endregion
    }
    
    /// <summary>
    /// Parameters to be passed into 'RecordedMethod_ADD'
    /// </summary>
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class RecordedMethod_ADDParams
    {
        
        #region Fields
        /// <summary>
        /// tbxTal1 in RegneForm.
        /// </summary>
        public string UITbxTal1EditText = "12";
        
        /// <summary>
        /// tbxTal1 in RegneForm.
        /// </summary>
        public string UITbxTal1EditSendKeys = "{Tab}";
        
        /// <summary>
        /// tbxTal2 in RegneForm.
        /// </summary>
        public string UITbxTal2EditText = "7";
        #endregion
    }
    
    /// <summary>
    /// Expected values used by 'AssertMethod1'
    /// </summary>
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class AssertMethod1ExpectedValues
    {
        
        #region Fields
      
        public string UITbxResultatEditText = "19,0000";
        #endregion
    }

    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIStartWindow : WinWindow
    {
        WinButton mUIStartButton;
        
        public UIStartWindow()
        {
            #region Search Criteria
            this.SearchProperties[UITestControl.PropertyNames.Name] = "Start";
            this.SearchProperties[UITestControl.PropertyNames.ClassName] = "Button";
            this.WindowTitles.Add("Start");
            #endregion
        }

        #region Properties
        public WinButton UIStartButton
        {
            get
            {
                if ((this.mUIStartButton == null))
                {
                    this.mUIStartButton = new WinButton(this);
                    #region Search Criteria
                    this.mUIStartButton.SearchProperties[UITestControl.PropertyNames.Name] = "Start";
                    this.mUIStartButton.WindowTitles.Add("Start");
                    #endregion
                }
                return this.mUIStartButton;
            }
        }
        #endregion
    }
    
  
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIMenuenStartWindow : WinWindow
    {
        UIItemWindow mUIItemWindow;
        
        public UIMenuenStartWindow()
        {
            #region Search Criteria
            this.SearchProperties[UITestControl.PropertyNames.Name] = "Menuen Start";
            this.SearchProperties[UITestControl.PropertyNames.ClassName] = "DV2ControlHost";
            this.WindowTitles.Add("Menuen Start");
            #endregion
        }
        
        #region Properties
        public UIItemWindow UIItemWindow
        {
            get
            {
                if ((this.mUIItemWindow == null))
                {
                    this.mUIItemWindow = new UIItemWindow(this);
                }
                return this.mUIItemWindow;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIItemWindow : WinWindow
    {
        UIMenuenStartClient mUIMenuenStartClient;
        
        public UIItemWindow(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlId] = "7";
            this.WindowTitles.Add("Menuen Start");
            #endregion
        }
        
        #region Properties
        public UIMenuenStartClient UIMenuenStartClient
        {
            get
            {
                if ((this.mUIMenuenStartClient == null))
                {
                    this.mUIMenuenStartClient = new UIMenuenStartClient(this);
                }
                return this.mUIMenuenStartClient;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIMenuenStartClient : WinClient
    {
        WinMenuItem mUIKørMenuItem;
        
        public UIMenuenStartClient(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.WindowTitles.Add("Menuen Start");
            #endregion
        }
        
        #region Properties
        public WinMenuItem UIKørMenuItem
        {
            get
            {
                if ((this.mUIKørMenuItem == null))
                {
                    this.mUIKørMenuItem = new WinMenuItem(this);
                    #region Search Criteria
                    this.mUIKørMenuItem.SearchProperties[WinMenuItem.PropertyNames.Name] = "Kør...";
                    this.mUIKørMenuItem.WindowTitles.Add("Menuen Start");
                    #endregion
                }
                return this.mUIKørMenuItem;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIKørWindow : WinWindow
    {
        UIItemWindow1 mUIItemWindow;
        
        UIOKWindow mUIOKWindow;
        
        public UIKørWindow()
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.Name] = "Kør";
            this.SearchProperties[WinWindow.PropertyNames.ClassName] = "#32770";
            this.WindowTitles.Add("Kør");
            #endregion
        }
        
        #region Properties
        public UIItemWindow1 UIItemWindow
        {
            get
            {
                if ((this.mUIItemWindow == null))
                {
                    this.mUIItemWindow = new UIItemWindow1(this);
                }
                return this.mUIItemWindow;
            }
        }
        
        public UIOKWindow UIOKWindow
        {
            get
            {
                if ((this.mUIOKWindow == null))
                {
                    this.mUIOKWindow = new UIOKWindow(this);
                }
                return this.mUIOKWindow;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIItemWindow1 : WinWindow
    {
        WinComboBox mUIÅbnComboBox;
        
        public UIItemWindow1(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlId] = "12298";
            this.WindowTitles.Add("Kør");
            #endregion
        }
        
        #region Properties
        public WinComboBox UIÅbnComboBox
        {
            get
            {
                if ((this.mUIÅbnComboBox == null))
                {
                    this.mUIÅbnComboBox = new WinComboBox(this);
                    #region Search Criteria
                    this.mUIÅbnComboBox.SearchProperties[WinComboBox.PropertyNames.Name] = "Åbn:";
                    this.mUIÅbnComboBox.WindowTitles.Add("Kør");
                    #endregion
                }
                return this.mUIÅbnComboBox;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIOKWindow : WinWindow
    {
        
        WinButton mUIOKButton;
        
        public UIOKWindow(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlId] = "1";
            this.WindowTitles.Add("Kør");
            #endregion
        }
        
        #region Properties
        public WinButton UIOKButton
        {
            get
            {
                if ((this.mUIOKButton == null))
                {
                    this.mUIOKButton = new WinButton(this);
                    #region Search Criteria
                    this.mUIOKButton.SearchProperties[WinButton.PropertyNames.Name] = "OK";
                    this.mUIOKButton.WindowTitles.Add("Kør");
                    #endregion
                }
                return this.mUIOKButton;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIRegneFormWindow : WinWindow
    {
        
        UITbxTal1Window mUITbxTal1Window;
        
        UITbxTal2Window mUITbxTal2Window;
        
        UIItemWindow2 mUIItemWindow;

        UITbxResultatWindow mUITbxResultatWindow;
        
        public UIRegneFormWindow()
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.Name] = "RegneForm";
            this.SearchProperties.Add(new PropertyExpression(WinWindow.PropertyNames.ClassName, "WindowsForms10.Window", PropertyExpressionOperator.Contains));
            this.WindowTitles.Add("RegneForm");
            #endregion
        }
        
        #region Properties
        public UITbxTal1Window UITbxTal1Window
        {
            get
            {
                if ((this.mUITbxTal1Window == null))
                {
                    this.mUITbxTal1Window = new UITbxTal1Window(this);
                }
                return this.mUITbxTal1Window;
            }
        }
        
        public UITbxTal2Window UITbxTal2Window
        {
            get
            {
                if ((this.mUITbxTal2Window == null))
                {
                    this.mUITbxTal2Window = new UITbxTal2Window(this);
                }
                return this.mUITbxTal2Window;
            }
        }
        
        public UIItemWindow2 UIItemWindow
        {
            get
            {
                if ((this.mUIItemWindow == null))
                {
                    this.mUIItemWindow = new UIItemWindow2(this);
                }
                return this.mUIItemWindow;
            }
        }

        public UITbxResultatWindow UITbxResultatWindow
        {
            get
            {
                if ((this.mUITbxResultatWindow == null))
                {
                    this.mUITbxResultatWindow = new UITbxResultatWindow(this);
                }
                return this.mUITbxResultatWindow;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UITbxTal1Window : WinWindow
    {
        WinEdit mUITbxTal1Edit;
        
        public UITbxTal1Window(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlName] = "tbxTal1";
            this.WindowTitles.Add("RegneForm");
            #endregion
        }
        
        #region Properties
        public WinEdit UITbxTal1Edit
        {
            get
            {
                if ((this.mUITbxTal1Edit == null))
                {
                    this.mUITbxTal1Edit = new WinEdit(this);
                    #region Search Criteria
                  
                    this.mUITbxTal1Edit.WindowTitles.Add("RegneForm");
                    #endregion
                }
                return this.mUITbxTal1Edit;
            }
        }
        #endregion
    }
    
    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UITbxTal2Window : WinWindow
    {
        
        WinEdit mUITbxTal2Edit;
        
        public UITbxTal2Window(UITestControl searchLimitContainer) : 
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlName] = "tbxTal2";
            this.WindowTitles.Add("RegneForm");
            #endregion
        }
        
        #region Properties
        public WinEdit UITbxTal2Edit
        {
            get
            {
                if ((this.mUITbxTal2Edit == null))
                {
                    this.mUITbxTal2Edit = new WinEdit(this);
                    #region Search Criteria
                  
                    this.mUITbxTal2Edit.WindowTitles.Add("RegneForm");
                    #endregion
                }
                return this.mUITbxTal2Edit;
            }
        }
        #endregion
    }

    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UIItemWindow2 : WinWindow
    {
        WinButton mUIItemButton;

        public UIItemWindow2(UITestControl searchLimitContainer) :
        base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlName] = "btnAdd";
            this.WindowTitles.Add("RegneForm");
            #endregion
        }

        #region Properties
        public WinButton UIItemButton
        {
            get
            {
                if ((this.mUIItemButton == null))
                {
                    this.mUIItemButton = new WinButton(this);
                    #region Search Criteria
                    this.mUIItemButton.SearchProperties[WinButton.PropertyNames.Name] = "+";
                    this.mUIItemButton.WindowTitles.Add("RegneForm");
                    #endregion
                }
                return this.mUIItemButton;
            }
        }

        #endregion

        WinMenuBar mUIBtnAddMenuBar;

        public WinMenuBar UIBtnAddMenuBar
        {
            get
            {
                if ((this.mUIBtnAddMenuBar == null))
                {
                    this.mUIBtnAddMenuBar = new WinMenuBar(this);
                    #region Search Criteria
                    this.mUIBtnAddMenuBar.SearchProperties[WinMenuBar.PropertyNames.Name] = "System";
                    this.mUIBtnAddMenuBar.WindowTitles.Add("RegneForm");
                    #endregion
                }
                return this.mUIBtnAddMenuBar;
            }
        }

    }

    [GeneratedCode("Coded UITest Builder", "10.0.30319.1")]
    public class UITbxResultatWindow : WinWindow
    {
        WinEdit mUITbxResultatEdit;

        public UITbxResultatWindow(UITestControl searchLimitContainer) :
                base(searchLimitContainer)
        {
            #region Search Criteria
            this.SearchProperties[WinWindow.PropertyNames.ControlName] = "tbxResultat";
            this.WindowTitles.Add("RegneForm");
            #endregion
        }

        #region Properties
        public WinEdit UITbxResultatEdit
        {
            get
            {
                if ((this.mUITbxResultatEdit == null))
                {
                    this.mUITbxResultatEdit = new WinEdit(this);
                    #region Search Criteria

                    this.mUITbxResultatEdit.WindowTitles.Add("RegneForm");
                    #endregion
                }
                return this.mUITbxResultatEdit;
            }
        }
        #endregion
    }

}
