namespace notepad
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form1 : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// This container is never assigned in InitializeComponent, so it stays null and the
		/// Dispose check below skips it.
		/// </summary>
		private global::System.ComponentModel.IContainer components;
		/// <summary>
		/// AccessedThroughProperty tells tooling that the field is reached through the named
		/// property, whose setter may wire events.
		/// </summary>
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("rt1")]
		private global::System.Windows.Forms.RichTextBox _rt1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("MenuStrip1")]
		private global::System.Windows.Forms.MenuStrip _MenuStrip1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("FileToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _FileToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("NewToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _NewToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("OpenToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _OpenToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("SaveAsToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _SaveAsToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ExitToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _ExitToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("EditToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _EditToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("UndoToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _UndoToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("CopyToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _CopyToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("PasteToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _PasteToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("FormatToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _FormatToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("TextColorToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _TextColorToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("BackgroundColorToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _BackgroundColorToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("FontToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _FontToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("HelpToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _HelpToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("AboutToolStripMenuItem")]
		private global::System.Windows.Forms.ToolStripMenuItem _AboutToolStripMenuItem;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("OpenFileDialog1")]
		private global::System.Windows.Forms.OpenFileDialog _OpenFileDialog1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("SaveFileDialog1")]
		private global::System.Windows.Forms.SaveFileDialog _SaveFileDialog1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("ColorDialog1")]
		private global::System.Windows.Forms.ColorDialog _ColorDialog1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("FontDialog1")]
		private global::System.Windows.Forms.FontDialog _FontDialog1;

		[global::System.Diagnostics.DebuggerNonUserCode()]
		public Form1()
		{
			// The Load handler is attached here rather than in the designer code. Form1_Load
			// disables the paste item, so that item has to exist by the time Load fires.
			// InitializeComponent runs below, and Load only fires later when the form is first
			// shown, so this order holds.
			this.Load += new global::System.EventHandler(this.Form1_Load);
			// Every control is assigned through its property, not its backing field. Those
			// property setters are what attach the Click and ItemClicked handlers, so writing a
			// field directly would leave that menu item with no handler.
			this.InitializeComponent();
		}

		[global::System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// The try/finally makes sure base.Dispose runs even if disposing the component
			// container throws.
			try
			{
				// The components container is only disposed on an explicit Dispose, not during
				// finalization. It can be null because InitializeComponent never assigns it.
				if (disposing && this.components != null)
				{
					this.components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.rt1 = new global::System.Windows.Forms.RichTextBox();
			this.MenuStrip1 = new global::System.Windows.Forms.MenuStrip();
			this.FileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.NewToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.OpenToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.SaveAsToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.ExitToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.EditToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.UndoToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.CopyToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.PasteToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.FormatToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.TextColorToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.BackgroundColorToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.FontToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.HelpToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.AboutToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
			this.OpenFileDialog1 = new global::System.Windows.Forms.OpenFileDialog();
			this.SaveFileDialog1 = new global::System.Windows.Forms.SaveFileDialog();
			this.ColorDialog1 = new global::System.Windows.Forms.ColorDialog();
			this.FontDialog1 = new global::System.Windows.Forms.FontDialog();
			this.MenuStrip1.SuspendLayout();
			this.SuspendLayout();
			this.rt1.Location = new global::System.Drawing.Point(0, 27);
			this.rt1.Name = "rt1";
			this.rt1.Size = new global::System.Drawing.Size(272, 210);
			this.rt1.TabIndex = 0;
			this.rt1.Text = "";
			this.MenuStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
			this.FileToolStripMenuItem,
			this.EditToolStripMenuItem,
			this.FormatToolStripMenuItem,
			this.HelpToolStripMenuItem});
			this.MenuStrip1.Location = new global::System.Drawing.Point(0, 0);
			this.MenuStrip1.Name = "MenuStrip1";
			this.MenuStrip1.Size = new global::System.Drawing.Size(284, 24);
			this.MenuStrip1.TabIndex = 1;
			this.MenuStrip1.Text = "MenuStrip1";
			this.FileToolStripMenuItem.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
			this.NewToolStripMenuItem,
			this.OpenToolStripMenuItem,
			this.SaveAsToolStripMenuItem,
			this.ExitToolStripMenuItem});
			this.FileToolStripMenuItem.Name = "FileToolStripMenuItem";
			this.FileToolStripMenuItem.Size = new global::System.Drawing.Size(38, 20);
			this.FileToolStripMenuItem.Text = " file";
			this.NewToolStripMenuItem.Name = "NewToolStripMenuItem";
			this.NewToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.NewToolStripMenuItem.Text = "New";
			this.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem";
			this.OpenToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.OpenToolStripMenuItem.Text = "open";
			this.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem";
			this.SaveAsToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.SaveAsToolStripMenuItem.Text = "save as";
			this.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
			this.ExitToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.ExitToolStripMenuItem.Text = "exit";
			this.EditToolStripMenuItem.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
			this.UndoToolStripMenuItem,
			this.CopyToolStripMenuItem,
			this.PasteToolStripMenuItem});
			this.EditToolStripMenuItem.Name = "EditToolStripMenuItem";
			this.EditToolStripMenuItem.Size = new global::System.Drawing.Size(39, 20);
			this.EditToolStripMenuItem.Text = "Edit";
			this.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem";
			this.UndoToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.UndoToolStripMenuItem.Text = "undo";
			this.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem";
			this.CopyToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.CopyToolStripMenuItem.Text = "copy";
			this.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem";
			this.PasteToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.PasteToolStripMenuItem.Text = "paste";
			this.FormatToolStripMenuItem.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
			this.TextColorToolStripMenuItem,
			this.BackgroundColorToolStripMenuItem,
			this.FontToolStripMenuItem});
			this.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem";
			this.FormatToolStripMenuItem.Size = new global::System.Drawing.Size(57, 20);
			this.FormatToolStripMenuItem.Text = "Format";
			this.TextColorToolStripMenuItem.Name = "TextColorToolStripMenuItem";
			this.TextColorToolStripMenuItem.Size = new global::System.Drawing.Size(168, 22);
			this.TextColorToolStripMenuItem.Text = "text color";
			this.BackgroundColorToolStripMenuItem.Name = "BackgroundColorToolStripMenuItem";
			this.BackgroundColorToolStripMenuItem.Size = new global::System.Drawing.Size(168, 22);
			this.BackgroundColorToolStripMenuItem.Text = "background color";
			this.FontToolStripMenuItem.Name = "FontToolStripMenuItem";
			this.FontToolStripMenuItem.Size = new global::System.Drawing.Size(168, 22);
			this.FontToolStripMenuItem.Text = "font";
			this.HelpToolStripMenuItem.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.AboutToolStripMenuItem });
			this.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
			this.HelpToolStripMenuItem.Size = new global::System.Drawing.Size(44, 20);
			this.HelpToolStripMenuItem.Text = "Help";
			this.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem";
			this.AboutToolStripMenuItem.Size = new global::System.Drawing.Size(152, 22);
			this.AboutToolStripMenuItem.Text = "about";
			this.OpenFileDialog1.FileName = "OpenFileDialog1";
			this.AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new global::System.Drawing.Size(284, 261);
			this.Controls.Add(this.rt1);
			this.Controls.Add(this.MenuStrip1);
			this.MainMenuStrip = this.MenuStrip1;
			this.Name = "Form1";
			this.Text = "Form1";
			this.MenuStrip1.ResumeLayout(false);
			this.MenuStrip1.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		/// <summary>
		/// This property wires no events, so replacing the text box attaches no handlers. All
		/// editing and formatting handlers read this property, so they act on whichever instance is
		/// current.
		/// </summary>
		internal virtual global::System.Windows.Forms.RichTextBox rt1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._rt1;
			}
			// Setters marked Synchronized take a lock on this form instance, so concurrent
			// assignments are serialized.
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._rt1 = value;
			}
		}

		/// <summary>
		/// The ItemClicked handler attached here is empty. The menu commands work through the
		/// individual items' Click handlers instead.
		/// </summary>
		internal virtual global::System.Windows.Forms.MenuStrip MenuStrip1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._MenuStrip1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// Unsubscribing a delegate requires an equal delegate, meaning the same target and
				// method. A fresh delegate over the same method compares equal, so the -= below
				// removes the one attached earlier.
				global::System.Windows.Forms.ToolStripItemClickedEventHandler itemClicked = new global::System.Windows.Forms.ToolStripItemClickedEventHandler(this.MenuStrip1_ItemClicked);
				// The old strip is detached first so that it stops raising events into this form
				// once it is replaced.
				if (this._MenuStrip1 != null)
				{
					this._MenuStrip1.ItemClicked -= itemClicked;
				}
				this._MenuStrip1 = value;
				// A null value clears the control without subscribing, which means assigning null
				// fully detaches the handler.
				if (this._MenuStrip1 != null)
				{
					this._MenuStrip1.ItemClicked += itemClicked;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem FileToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._FileToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._FileToolStripMenuItem = value;
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem NewToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._NewToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// This follows the same pattern as the other event-bearing properties: detach from
				// the old item, store the new one, then attach to it. Doing this keeps exactly one
				// subscription per live item even if the item is reassigned.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.NewToolStripMenuItem_Click);
				if (this._NewToolStripMenuItem != null)
				{
					// Without this removal, an old item that stays visible somewhere would still
					// run the New handler.
					this._NewToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._NewToolStripMenuItem = value;
				if (this._NewToolStripMenuItem != null)
				{
					this._NewToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem OpenToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._OpenToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// This wires Open. Its handler replaces the text box contents with the chosen
				// file, and each line read gets CR LF appended.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.OpenToolStripMenuItem_Click);
				if (this._OpenToolStripMenuItem != null)
				{
					this._OpenToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._OpenToolStripMenuItem = value;
				if (this._OpenToolStripMenuItem != null)
				{
					this._OpenToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem SaveAsToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._SaveAsToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// This wires Save As. New also calls that handler directly when the user answers
				// Yes, so both paths share one save routine.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.SaveAsToolStripMenuItem_Click);
				if (this._SaveAsToolStripMenuItem != null)
				{
					this._SaveAsToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._SaveAsToolStripMenuItem = value;
				if (this._SaveAsToolStripMenuItem != null)
				{
					this._SaveAsToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._ExitToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// This wires Exit, which ends the application through the Visual Basic runtime.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.ExitToolStripMenuItem_Click);
				if (this._ExitToolStripMenuItem != null)
				{
					this._ExitToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._ExitToolStripMenuItem = value;
				if (this._ExitToolStripMenuItem != null)
				{
					this._ExitToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem EditToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._EditToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._EditToolStripMenuItem = value;
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem UndoToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._UndoToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// Undo is delegated to the text box's own undo buffer.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.UndoToolStripMenuItem_Click);
				if (this._UndoToolStripMenuItem != null)
				{
					this._UndoToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._UndoToolStripMenuItem = value;
				if (this._UndoToolStripMenuItem != null)
				{
					this._UndoToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem CopyToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._CopyToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The Copy handler also enables the paste item, which Form1_Load disables. Paste
				// therefore only becomes available after a copy made in this form.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.CopyToolStripMenuItem_Click);
				if (this._CopyToolStripMenuItem != null)
				{
					this._CopyToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._CopyToolStripMenuItem = value;
				if (this._CopyToolStripMenuItem != null)
				{
					this._CopyToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem PasteToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._PasteToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The paste handler pastes the clipboard contents into the text box.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.PasteToolStripMenuItem_Click);
				if (this._PasteToolStripMenuItem != null)
				{
					this._PasteToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._PasteToolStripMenuItem = value;
				if (this._PasteToolStripMenuItem != null)
				{
					this._PasteToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem FormatToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._FormatToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._FormatToolStripMenuItem = value;
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem TextColorToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._TextColorToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// Text colour and background colour share ColorDialog1. The colour picked last is
				// therefore the preselected colour the next time either one opens.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.TextColorToolStripMenuItem_Click);
				if (this._TextColorToolStripMenuItem != null)
				{
					this._TextColorToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._TextColorToolStripMenuItem = value;
				if (this._TextColorToolStripMenuItem != null)
				{
					this._TextColorToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem BackgroundColorToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._BackgroundColorToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// This uses the same dialog instance as text colour, and it only applies the
				// colour when the dialog returns OK.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.BackgroundColorToolStripMenuItem_Click);
				if (this._BackgroundColorToolStripMenuItem != null)
				{
					this._BackgroundColorToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._BackgroundColorToolStripMenuItem = value;
				if (this._BackgroundColorToolStripMenuItem != null)
				{
					this._BackgroundColorToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem FontToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._FontToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The font is only applied when the dialog returns OK. Cancelling leaves the
				// current font unchanged.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.FontToolStripMenuItem_Click);
				if (this._FontToolStripMenuItem != null)
				{
					this._FontToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._FontToolStripMenuItem = value;
				if (this._FontToolStripMenuItem != null)
				{
					this._FontToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem HelpToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._HelpToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._HelpToolStripMenuItem = value;
			}
		}

		internal virtual global::System.Windows.Forms.ToolStripMenuItem AboutToolStripMenuItem
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._AboutToolStripMenuItem;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The about handler shows Form2 modally through the My.Forms default instance.
				global::System.EventHandler onClickEventHandler = new global::System.EventHandler(this.AboutToolStripMenuItem_Click);
				if (this._AboutToolStripMenuItem != null)
				{
					this._AboutToolStripMenuItem.Click -= onClickEventHandler;
				}
				this._AboutToolStripMenuItem = value;
				if (this._AboutToolStripMenuItem != null)
				{
					this._AboutToolStripMenuItem.Click += onClickEventHandler;
				}
			}
		}

		internal virtual global::System.Windows.Forms.OpenFileDialog OpenFileDialog1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._OpenFileDialog1;
			}
			// The open dialog's Filter is set on every use by the handler, which limits choices to
			// .txt files.
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._OpenFileDialog1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.SaveFileDialog SaveFileDialog1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._SaveFileDialog1;
			}
			// The save dialog's Filter is also reset on every use, and the save only writes when a
			// non-empty file name comes back with OK.
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._SaveFileDialog1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.ColorDialog ColorDialog1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._ColorDialog1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._ColorDialog1 = value;
			}
		}

		internal virtual global::System.Windows.Forms.FontDialog FontDialog1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return this._FontDialog1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized), global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				this._FontDialog1 = value;
			}
		}
	}
}
