using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using dalsaTra;
using ePDF.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Syncfusion.Windows.Forms.Tools;
using Telerik.WinControls;
using Telerik.WinControls.Themes;
using Telerik.WinControls.UI;
namespace ePDF
{
	[DesignerGenerated]
	public class ePDF : RadForm
	{
		private IContainer components;

		[AccessedThroughProperty("ePDFViewer")]
		private RadPdfViewer _ePDFViewer;

		[AccessedThroughProperty("ePDFViewerNavigator")]
		private RadPdfViewerNavigator _ePDFViewerNavigator;

		[AccessedThroughProperty("eVisualStudio2012LightTheme")]
		private VisualStudio2012LightTheme _eVisualStudio2012LightTheme;

		[AccessedThroughProperty("eOImage")]
		private ImageListAdv _eOImage;

		[AccessedThroughProperty("ePContextMenuStrip")]
		private ContextMenuStrip _ePContextMenuStrip;

		[AccessedThroughProperty("ePRotate0")]
		private ToolStripMenuItem _ePRotate0;

		[AccessedThroughProperty("ePRotate90")]
		private ToolStripMenuItem _ePRotate90;

		[AccessedThroughProperty("ePRotate180")]
		private ToolStripMenuItem _ePRotate180;

		[AccessedThroughProperty("ePRotate270")]
		private ToolStripMenuItem _ePRotate270;

		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			try
			{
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

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			components = new Container();
			ComponentResourceManager resources = new ComponentResourceManager(typeof(ePDF));
			ePDFViewer = new RadPdfViewer();
			ePDFViewerNavigator = new RadPdfViewerNavigator();
			eVisualStudio2012LightTheme = new VisualStudio2012LightTheme();
			eOImage = new ImageListAdv(components);
			ePContextMenuStrip = new ContextMenuStrip(components);
			ePRotate0 = new ToolStripMenuItem();
			ePRotate90 = new ToolStripMenuItem();
			ePRotate180 = new ToolStripMenuItem();
			ePRotate270 = new ToolStripMenuItem();
			((ISupportInitialize)ePDFViewer).BeginInit();
			((ISupportInitialize)ePDFViewerNavigator).BeginInit();
			ePContextMenuStrip.SuspendLayout();
			((ISupportInitialize)this).BeginInit();
			SuspendLayout();
			ePDFViewer.ContextMenuStrip = ePContextMenuStrip;
			ePDFViewer.Dock = DockStyle.Fill;
			ePDFViewer.Font = new Font("Tahoma", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePDFViewer.Location = new Point(0, 38);
			ePDFViewer.Name = "ePDFViewer";
			ePDFViewer.Size = new Size(800, 412);
			ePDFViewer.TabIndex = 3;
			ePDFViewer.ThumbnailsScaleFactor = 0.15f;
			ePDFViewerNavigator.AssociatedViewer = ePDFViewer;
			ePDFViewerNavigator.Dock = DockStyle.Top;
			ePDFViewerNavigator.Font = new Font("Tahoma", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePDFViewerNavigator.Location = new Point(0, 0);
			ePDFViewerNavigator.Name = "ePDFViewerNavigator";
			ePDFViewerNavigator.Size = new Size(800, 38);
			ePDFViewerNavigator.TabIndex = 2;
			eOImage.Images.AddRange(new Image[]
			{
				(Image)resources.GetObject("eOImage.Images")
			});
			ePContextMenuStrip.Font = new Font("Segoe UI", 9f);
			ePContextMenuStrip.Items.AddRange(new ToolStripItem[]
			{
				ePRotate0,
				ePRotate90,
				ePRotate180,
				ePRotate270
			});
			ePContextMenuStrip.Name = "ePContextMenuStrip";
			ePContextMenuStrip.Size = new Size(147, 92);
			ePRotate0.Font = new Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePRotate0.Image = (Image)resources.GetObject("ePRotate0.Image");
			ePRotate0.Name = "ePRotate0";
			ePRotate0.Size = new Size(152, 22);
			ePRotate0.Text = "Rotate (0)";
			ePRotate90.Font = new Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePRotate90.Image = (Image)resources.GetObject("ePRotate90.Image");
			ePRotate90.Name = "ePRotate90";
			ePRotate90.Size = new Size(152, 22);
			ePRotate90.Text = "Rotate (90)";
			ePRotate180.Font = new Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePRotate180.Image = (Image)resources.GetObject("ePRotate180.Image");
			ePRotate180.Name = "ePRotate180";
			ePRotate180.Size = new Size(152, 22);
			ePRotate180.Text = "Rotate (180)";
			ePRotate270.Font = new Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
			ePRotate270.Image = (Image)resources.GetObject("ePRotate270.Image");
			ePRotate270.Name = "ePRotate270";
			ePRotate270.Size = new Size(152, 22);
			ePRotate270.Text = "Rotate (270)";
			base.AutoScaleDimensions = new SizeF(6f, 13f);
			base.AutoScaleMode = AutoScaleMode.Font;
			ClientSize = new Size(800, 450);
			base.Controls.Add(ePDFViewer);
			base.Controls.Add(ePDFViewerNavigator);
			Font = new Font("Tahoma", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
			Icon = (Icon)resources.GetObject("$this.Icon");
			base.Name = "ePDF";
			base.RootElement.ApplyShapeToControl = true;
			Text = "ePDF By dalsaTra";
			ThemeName = "VisualStudio2012Light";
			((ISupportInitialize)ePDFViewer).EndInit();
			((ISupportInitialize)ePDFViewerNavigator).EndInit();
			ePContextMenuStrip.ResumeLayout(false);
			((ISupportInitialize)this).EndInit();
			ResumeLayout(false);
			PerformLayout();
		}

		internal virtual RadPdfViewer ePDFViewer
		{
			get
			{
				return _ePDFViewer;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ePDFViewer = value;
			}
		}

		internal virtual RadPdfViewerNavigator ePDFViewerNavigator
		{
			get
			{
				return _ePDFViewerNavigator;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				 _ePDFViewerNavigator = value;
			}
		}

		internal virtual VisualStudio2012LightTheme eVisualStudio2012LightTheme
		{
			get
			{
				return _eVisualStudio2012LightTheme;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_eVisualStudio2012LightTheme = value;
			}
		}

		internal virtual ImageListAdv eOImage
		{
			get
			{
				return _eOImage;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				 _eOImage = value;
			}
		}

		internal virtual ContextMenuStrip ePContextMenuStrip
		{
			get
			{
				return _ePContextMenuStrip;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ePContextMenuStrip = value;
			}
		}

		internal virtual ToolStripMenuItem ePRotate0
		{
			get
			{
				return _ePRotate0;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(ePRotate0_Click);
				if (_ePRotate0 != null)
				{
					_ePRotate0.Click -= value2;
				}
				_ePRotate0 = value;
				if (_ePRotate0 != null)
				{
					_ePRotate0.Click += value2;
				}
			}
		}

		internal virtual ToolStripMenuItem ePRotate90
		{
			get
			{
				return _ePRotate90;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(ePRotate90_Click);
				if (_ePRotate90 != null)
				{
					_ePRotate90.Click -= value2;
				}
				_ePRotate90 = value;
				if (_ePRotate90 != null)
				{
					_ePRotate90.Click += value2;
				}
			}
		}

		internal virtual ToolStripMenuItem ePRotate180
		{
			get
			{
				return _ePRotate180;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(ePRotate180_Click);
				if (_ePRotate180 != null)
				{
					_ePRotate180.Click -= value2;
				}
				_ePRotate180 = value;
				if (_ePRotate180 != null)
				{
					_ePRotate180.Click += value2;
				}
			}
		}

		internal virtual ToolStripMenuItem ePRotate270
		{
			get
			{
				return _ePRotate270;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(ePRotate270_Click);
				if (_ePRotate270 != null)
				{
					_ePRotate270.Click -= value2;
				}
				_ePRotate270 = value;
				if (_ePRotate270 != null)
				{
					_ePRotate270.Click += value2;
				}
			}
		}

		public ePDF()
		{
			base.Load += ePDF_Load;
			base.HelpButtonClicked += myBase_HelpButtonClicked;
			InitializeComponent();
			Font = new Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
		}

		private void ePDF_Load(object sender, EventArgs e)
		{
			Width = Screen.PrimaryScreen.Bounds.Width - 10;
			Height = Screen.PrimaryScreen.Bounds.Height - 10;
			StartPosition = FormStartPosition.Manual;
			Location = new Point((int)Math.Round((Screen.PrimaryScreen.Bounds.Width - Width) / 2.0), (int)Math.Round((Screen.PrimaryScreen.Bounds.Height - Height) / 2.0));
			if(MyProject.Application.CommandLineArgs.Count > 0)
			{
                this.Tag = MyProject.Application.CommandLineArgs[0];
                this.Text = "ePDF By dalsaTra - " + System.IO.Path.GetFileNameWithoutExtension(System.Convert.ToString(this.Tag));
                this.ePDFViewer.LoadDocument(System.Convert.ToString(this.Tag));
			}
			else
			{
				Tag = "";
				Text = "ePDF By dalsaTra";
			}
			FormElement.TitleBar.HelpButton.Visibility = ElementVisibility.Visible;
			FormElement.TitleBar.HelpButton.Alignment = ContentAlignment.MiddleCenter;
			FormElement.TitleBar.HelpButton.Image = eOImage.Images[0];
		}

		private void myBase_HelpButtonClicked(object sender, CancelEventArgs e)
		{
			new dalsaTraAbout().ShowDialog(this);
			Enabled = true;
		}

		private void ePRotate0_Click(object sender, EventArgs e)
		{
			ePDFViewer.Rotate(RotationAngle.Degrees0);
		}

		private void ePRotate90_Click(object sender, EventArgs e)
		{
			ePDFViewer.Rotate(RotationAngle.Degrees90);
		}

		private void ePRotate180_Click(object sender, EventArgs e)
		{
			ePDFViewer.Rotate(RotationAngle.Degrees180);
		}

		private void ePRotate270_Click(object sender, EventArgs e)
		{
			ePDFViewer.Rotate(RotationAngle.Degrees270);
		}
	}
}
