using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using global::System;
using global::System.Diagnostics;
using global::System.Drawing;
using global::System.Runtime.CompilerServices;
using global::System.Windows.Forms;
namespace Лаб_4._8;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
public class Form1 : Form
{
	private global::System.ComponentModel.IContainer components;

	[AccessedThroughProperty("Label1")]
	private Label _Label1;

	internal virtual Label Label1
	{
		get
		{
			return _Label1;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label1 = value;
		}
	}

	[AccessedThroughProperty("Label3")]
	private Label _Label3;

	internal virtual Label Label3
	{
		get
		{
			return _Label3;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label3 = value;
		}
	}

	[AccessedThroughProperty("Label2")]
	private Label _Label2;

	internal virtual Label Label2
	{
		get
		{
			return _Label2;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label2 = value;
		}
	}

	[AccessedThroughProperty("TextBox1")]
	private TextBox _TextBox1;

	internal virtual TextBox TextBox1
	{
		get
		{
			return _TextBox1;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_TextBox1 = value;
		}
	}

	[AccessedThroughProperty("TextBox2")]
	private TextBox _TextBox2;

	internal virtual TextBox TextBox2
	{
		get
		{
			return _TextBox2;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_TextBox2 = value;
		}
	}

	[AccessedThroughProperty("Label8")]
	private Label _Label8;

	internal virtual Label Label8
	{
		get
		{
			return _Label8;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label8 = value;
		}
	}

	[AccessedThroughProperty("Label9")]
	private Label _Label9;

	internal virtual Label Label9
	{
		get
		{
			return _Label9;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label9 = value;
		}
	}

	[AccessedThroughProperty("Button1")]
	private Button _Button1;

	internal virtual Button Button1
	{
		get
		{
			return _Button1;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler handler = Button1_Click;
			if (_Button1 != null)
			{
				_Button1.Click -= handler;
			}
			_Button1 = value;
			if (_Button1 != null)
			{
				_Button1.Click += handler;
			}
		}
	}

	[AccessedThroughProperty("Button2")]
	private Button _Button2;

	internal virtual Button Button2
	{
		get
		{
			return _Button2;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			EventHandler handler = Button2_Click;
			if (_Button2 != null)
			{
				_Button2.Click -= handler;
			}
			_Button2 = value;
			if (_Button2 != null)
			{
				_Button2.Click += handler;
			}
		}
	}

	[AccessedThroughProperty("Label4")]
	private Label _Label4;

	internal virtual Label Label4
	{
		get
		{
			return _Label4;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label4 = value;
		}
	}

	[AccessedThroughProperty("Label5")]
	private Label _Label5;

	internal virtual Label Label5
	{
		get
		{
			return _Label5;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_Label5 = value;
		}
	}

	[AccessedThroughProperty("TextBox3")]
	private TextBox _TextBox3;

	internal virtual TextBox TextBox3
	{
		get
		{
			return _TextBox3;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_TextBox3 = value;
		}
	}

	[AccessedThroughProperty("TextBox4")]
	private TextBox _TextBox4;

	internal virtual TextBox TextBox4
	{
		get
		{
			return _TextBox4;
		}
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			_TextBox4 = value;
		}
	}

	public void vvodMatr(ref float[,] L)
	{
		VBMath.Randomize();
		for (int i = 0; i <= 7; i++)
		{
			for (int j = 0; j <= 9; j++)
			{
				L[i, j] = 10f * Conversions.ToSingle(Strings.Format(VBMath.Rnd(1f), "0.000"));
			}
		}
	}

	public void vivodMatr(float[,] L, ref string a)
	{
		for (int i = 0; i <= 7; i++)
		{
			for (int j = 0; j <= 9; j++)
			{
				a = a + Strings.Format(L[i, j], "00.00") + Strings.Space(3);
			}
			a += "\r\n";
		}
	}

	public void chetvert(float[,] L)
	{
		for (int i = 0; i <= 7; i++)
		{
			for (int j = 0; j <= 9; j++)
			{
				if (i < 4 & j < 5)
				{
					float t = L[i, j];
					L[i, j] = L[i + 4, j + 5];
					L[i + 4, j + 5] = t;
				}
			}
		}
	}

	public void vivod(float a, TextBox T)
	{
		T.Text = Conversions.ToString(a);
	}

	public void znachen(float[,] L, ref float min, ref float max)
	{
		min = int.MaxValue;
		max = -int.MaxValue;
		for (int i = 0; i <= 7; i++)
		{
			for (int j = 0; j <= 9; j++)
			{
				if (i >= 0 && i < 4 && j >= 0 && j < 5 && L[i, j] > max)
				{
					max = L[i, j];
				}
				if (i >= 4 && j >= 5 && L[i, j] < min)
				{
					min = L[i, j];
				}
			}
		}
	}

	[DebuggerNonUserCode]
	public Form1()
	{
		InitializeComponent();
	}

	[DebuggerNonUserCode]
	protected override void Dispose(bool disposing)
	{
		try
		{
			if (disposing && components != null)
			{
				components.Dispose();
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
		Label1 = new System.Windows.Forms.Label();
		Label3 = new System.Windows.Forms.Label();
		Label2 = new System.Windows.Forms.Label();
		TextBox1 = new System.Windows.Forms.TextBox();
		TextBox2 = new System.Windows.Forms.TextBox();
		Label8 = new System.Windows.Forms.Label();
		Label9 = new System.Windows.Forms.Label();
		Button1 = new System.Windows.Forms.Button();
		Button2 = new System.Windows.Forms.Button();
		Label4 = new System.Windows.Forms.Label();
		Label5 = new System.Windows.Forms.Label();
		TextBox3 = new System.Windows.Forms.TextBox();
		TextBox4 = new System.Windows.Forms.TextBox();
		SuspendLayout();
		Label1.AutoSize = true;
		Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label1.ForeColor = System.Drawing.Color.Blue;
		Label1.Location = new System.Drawing.Point(266, 19);
		Label1.Name = "Label1";
		Label1.Size = new System.Drawing.Size(270, 20);
		Label1.TabIndex = 0;
		Label1.Text = "Изучение двумерных массивов";
		Label3.AutoSize = true;
		Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label3.Location = new System.Drawing.Point(98, 58);
		Label3.Name = "Label3";
		Label3.Size = new System.Drawing.Size(810, 32);
		Label3.TabIndex = 1;
		Label3.Text = "Сформировать произвольно двумерный массив L(7,9). Поменять местами левую верхнюю и правую нижнюю\r\nчетверти матрицы. Вывести полученный массив.";
		Label2.AutoSize = true;
		Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label2.ForeColor = System.Drawing.Color.Red;
		Label2.Location = new System.Drawing.Point(16, 58);
		Label2.Name = "Label2";
		Label2.Size = new System.Drawing.Size(76, 16);
		Label2.TabIndex = 2;
		Label2.Text = "Задание:";
		TextBox1.Location = new System.Drawing.Point(14, 121);
		TextBox1.Multiline = true;
		TextBox1.Name = "TextBox1";
		TextBox1.Size = new System.Drawing.Size(371, 116);
		TextBox1.TabIndex = 14;
		TextBox2.Location = new System.Drawing.Point(399, 121);
		TextBox2.Multiline = true;
		TextBox2.Name = "TextBox2";
		TextBox2.Size = new System.Drawing.Size(371, 116);
		TextBox2.TabIndex = 15;
		Label8.AutoSize = true;
		Label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label8.ForeColor = System.Drawing.Color.FromArgb(64, 0, 0);
		Label8.Location = new System.Drawing.Point(115, 102);
		Label8.Name = "Label8";
		Label8.Size = new System.Drawing.Size(148, 16);
		Label8.TabIndex = 16;
		Label8.Text = "Начальный массив";
		Label9.AutoSize = true;
		Label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label9.ForeColor = System.Drawing.Color.FromArgb(64, 0, 0);
		Label9.Location = new System.Drawing.Point(506, 102);
		Label9.Name = "Label9";
		Label9.Size = new System.Drawing.Size(158, 16);
		Label9.TabIndex = 17;
		Label9.Text = "Полученный массив";
		Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Button1.Location = new System.Drawing.Point(790, 128);
		Button1.Name = "Button1";
		Button1.Size = new System.Drawing.Size(156, 47);
		Button1.TabIndex = 18;
		Button1.Text = "Выполнить";
		Button1.UseVisualStyleBackColor = true;
		Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Button2.Location = new System.Drawing.Point(790, 181);
		Button2.Name = "Button2";
		Button2.Size = new System.Drawing.Size(156, 47);
		Button2.TabIndex = 19;
		Button2.Text = "Завершить";
		Button2.UseVisualStyleBackColor = true;
		Label4.AutoSize = true;
		Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label4.ForeColor = System.Drawing.Color.FromArgb(64, 0, 0);
		Label4.Location = new System.Drawing.Point(475, 252);
		Label4.Name = "Label4";
		Label4.Size = new System.Drawing.Size(224, 16);
		Label4.TabIndex = 21;
		Label4.Text = "Минимум в нижней половине";
		Label5.AutoSize = true;
		Label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 204);
		Label5.ForeColor = System.Drawing.Color.FromArgb(64, 0, 0);
		Label5.Location = new System.Drawing.Point(78, 252);
		Label5.Name = "Label5";
		Label5.Size = new System.Drawing.Size(237, 16);
		Label5.TabIndex = 20;
		Label5.Text = "Максимум в верхней половине";
		TextBox3.Location = new System.Drawing.Point(101, 271);
		TextBox3.Name = "TextBox3";
		TextBox3.Size = new System.Drawing.Size(189, 20);
		TextBox3.TabIndex = 22;
		TextBox4.Location = new System.Drawing.Point(491, 271);
		TextBox4.Name = "TextBox4";
		TextBox4.Size = new System.Drawing.Size(189, 20);
		TextBox4.TabIndex = 23;
		base.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
		base.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
		base.ClientSize = new System.Drawing.Size(966, 303);
		Controls.Add(TextBox4);
		Controls.Add(TextBox3);
		Controls.Add(Label4);
		Controls.Add(Label5);
		Controls.Add(Button2);
		Controls.Add(Button1);
		Controls.Add(Label9);
		Controls.Add(Label8);
		Controls.Add(TextBox2);
		Controls.Add(TextBox1);
		Controls.Add(Label2);
		Controls.Add(Label3);
		Controls.Add(Label1);
		Name = "Form1";
		Text = "Тема 4.8. Программирование алгоритмов формирования и обработки двумерных массивов";
		ResumeLayout(performLayout: false);
		PerformLayout();
	}

	private void Button1_Click(object sender, EventArgs e)
	{
		float[,] L = new float[8, 10];
		vvodMatr(ref L);
		string a = "";
		vivodMatr(L, ref a);
		TextBox1.Text = a;
		float min = 0f;
		float max = 0f;
		znachen(L, ref min, ref max);
		vivod(max, TextBox3);
		vivod(min, TextBox4);
		chetvert(L);
		a = "";
		vivodMatr(L, ref a);
		TextBox2.Text = a;
	}

	private void Button2_Click(object sender, EventArgs e)
	{
		ProjectData.EndApp();
	}
}
