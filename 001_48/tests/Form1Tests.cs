/*
 * Tests Form1 through its controls. After a button click, TextBox1 must hold an 8×10 matrix and
 * TextBox2 the same matrix with its upper-left and lower-right 4×5 quarters exchanged. TextBox3
 * must hold the maximum of the upper-left quarter and TextBox4 the minimum of the lower-right. A
 * second test calls znachen directly on a hand-built matrix.
 */
using System.Linq;
using Xunit;
using Лаб_4._8;

public class Form1Tests
{
	private static float[,] Matrix(string text)
	{
		// Empty pieces are dropped, so trailing spaces or a final line break do not add zero
		// cells; numbers parse with the current culture.
		float[][] rows = text.Split(new[] { "\r\n" }, System.StringSplitOptions.RemoveEmptyEntries)
			.Select(row => row.Split(new[] { ' ' }, System.StringSplitOptions.RemoveEmptyEntries).Select(float.Parse).ToArray()).ToArray();
		Assert.Equal(8, rows.Length);
		float[,] L = new float[8, 10];
		for (int i = 0; i < 8; i++)
		{
			Assert.Equal(10, rows[i].Length);
			for (int j = 0; j < 10; j++)
			{
				L[i, j] = rows[i][j];
			}
		}
		return L;
	}

	[Fact]
	public void ExecuteShowsMatrixQuarterFiguresAndTheSwap()
	{
		Form1 form = new Form1();
		form.Show();
		form.Button1.PerformClick();
		float[,] first = Matrix(form.TextBox1.Text);
		float[,] swapped = Matrix(form.TextBox2.Text);
		float max = float.MinValue, min = float.MaxValue;
		for (int i = 0; i < 8; i++)
		{
			for (int j = 0; j < 10; j++)
			{
				Assert.InRange(first[i, j], 0f, 10f);
				// For example, cell [1,2] of the upper-left quarter must reappear at [5,7] in the
				// swapped matrix, and [5,7] at [1,2].
				if (i < 4 && j < 5)
				{
					max = System.Math.Max(max, first[i, j]);
					Assert.Equal(first[i + 4, j + 5], swapped[i, j]);
					Assert.Equal(first[i, j], swapped[i + 4, j + 5]);
				}
				else if (i < 4 || j < 5)
				{
					// Cells in neither quarter must be unchanged.
					Assert.Equal(first[i, j], swapped[i, j]);
				}
				else
				{
					min = System.Math.Min(min, first[i, j]);
				}
			}
		}
		// Compared to two decimal places, so the displayed text may be rounded.
		Assert.Equal(max, float.Parse(form.TextBox3.Text), 2);
		Assert.Equal(min, float.Parse(form.TextBox4.Text), 2);
		string before = form.TextBox1.Text;
		form.Button1.PerformClick();
		Assert.NotEqual(before, form.TextBox1.Text);
		form.Close();
	}

	[Fact]
	public void ZnachenLooksOnlyInsideTheTwoQuarters()
	{
		// Apart from ±5, the quarters hold zeros, so the expected answers are 5 and -5; the ±9
		// cells would win if they were counted.
		float[,] L = new float[8, 10];
		L[1, 2] = 5f;
		L[6, 7] = -5f;
		// Just outside the upper-left and lower-right quarters: neither may count.
		L[4, 0] = L[0, 5] = 9f;
		L[3, 9] = L[7, 4] = -9f;
		float min = 0f, max = 0f;
		new Form1().znachen(L, ref min, ref max);
		Assert.Equal(5f, max);
		Assert.Equal(-5f, min);
	}
}
