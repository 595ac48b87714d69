/*
 * Splits a response string into tokens: braced literals whose size is given in braces, quoted
 * strings with backslash escapes, parenthesized groups kept whole across nesting, and
 * space-delimited atoms. A caller builds a tokenizer, optionally dropping one outer pair of
 * parentheses, then calls NextToken while HasMore is true, with position as the shared cursor.
 * Static helpers read and build escaped quoted strings. ProgressCounter turns a done count into a
 * percentage of Total.
 */
using System;

namespace nsoftware.core
{
	internal class ResponseTokenizer
	{
		/// <summary>
		/// After a closing brace, this many characters are skipped before the literal data starts.
		/// </summary>
		public static string LineBreak = "\r\n";

		private string text;
		private int length;
		private int position = 0;

		internal ResponseTokenizer(string source)
		{
			text = source;
			length = source.Length;
		}

		internal ResponseTokenizer(string source, bool stripParentheses)
			: this(stripParentheses ? StripParentheses(source) : source)
		{
		}

		private static string StripParentheses(string source)
		{
			int start = 0;
			if (start < source.Length && source[start] == '(')
			{
				start++;
			}
			int end = source.Length;
			if (end > start && source[end - 1] == ')')
			{
				end--;
			}
			return ipm80dm.a(source, start, end);
		}

		internal string NextToken()
		{
			return NextToken(true);
		}

		/// <summary>
		/// The flag is ignored. Any exception while scanning moves the cursor to the end and
		/// returns an empty string, so a HasMore loop stops.
		/// </summary>
		internal string NextToken(bool unused)
		{
			try
			{
				int start = position;
				char current = text[position++];
				string token;
				if (current == '{')
				{
					// Position skips the brace, LineBreak and size characters; for "{3}\r\nabc"
					// with size 3, position = 2+1+2+3 = 8 and the token spans 5 to 8.
					int close = text.IndexOf('}', position);
					int size = ipm80ep.k(ipm80dm.a(text, start + 1, close));
					position = close + 1 + LineBreak.Length + size;
					int end = position;
					if (position < length && text[position] == ' ')
					{
						position++;
					}
					token = ipm80dm.a(text, close + 1 + LineBreak.Length, end);
				}
				else if (current == '"')
				{
					j2cs.ipm80j buffer = new j2cs.ipm80j();
					// ReadQuoted returns the index of the closing quote, and +2 steps past it and
					// the following space.
					position = ReadQuoted(text, position, buffer) + 2;
					token = buffer.a();
				}
				else if (current == '(')
				{
					// Quoted strings and braced literals are skipped whole, so parentheses inside
					// them don't change the depth.
					int depth = 1;
					while (position < length)
					{
						switch (text[position++])
						{
							case '"':
								position = text.IndexOf('"', position);
								while (text[position - 1] == '\\')
								{
									position = text.IndexOf('"', position + 1);
								}
								position++;
								break;
							case '{':
								int close = text.IndexOf('}', position);
								int size = ipm80ep.k(ipm80dm.a(text, position, close));
								position = close + 1 + LineBreak.Length + size;
								break;
							case '(':
								depth++;
								break;
							case ')':
								depth--;
								break;
						}
						if (depth == 0)
						{
							break;
						}
					}
					int end = position;
					if (position < length && text[position] == ' ')
					{
						position++;
					}
					token = ipm80dm.a(text, start, end);
				}
				else
				{
					// With no later space, IndexOf gives -1, so position becomes 0 and then
					// length+1, making the token run to the end and HasMore false.
					position = text.IndexOf(' ', position) + 1;
					if (position == 0)
					{
						position = length + 1;
					}
					token = ipm80dm.a(text, start, position - 1);
				}
				return token;
			}
			catch (Exception)
			{
				position = length;
				return "";
			}
		}

		internal string LastQuoted()
		{
			try
			{
				int end = text.LastIndexOf('"');
				int begin = text.LastIndexOf('"', end - 1);
				// Quotes preceded by a backslash are skipped, so the opening quote of the final
				// quoted string is found.
				while (text[begin - 1] == '\\')
				{
					begin = text.LastIndexOf('"', begin - 1);
				}
				return ipm80dm.a(text, begin + 1, end);
			}
			catch (Exception)
			{
				return "";
			}
		}

		internal static int ReadQuoted(string source, int index, j2cs.ipm80j buffer)
		{
			while (index < source.Length)
			{
				char current = source[index];
				if (current == '"')
				{
					break;
				}
				// A backslash before a quote or backslash is dropped, one before any other
				// character is kept, and a trailing backslash is copied as is.
				if (current == '\\' && index < source.Length - 1)
				{
					index++;
					char next = source[index];
					if (next != '"' && next != '\\')
					{
						buffer.a(current);
					}
					current = next;
				}
				buffer.a(current);
				index++;
			}
			return index;
		}

		internal static string Quote(string value)
		{
			j2cs.ipm80j buffer = new j2cs.ipm80j();
			for (int i = 0; i < value.Length; i++)
			{
				char current = value[i];
				if (current == '\\' || current == '"')
				{
					// Quotes and backslashes at the first or last position are dropped rather than
					// escaped.
					if (i == 0 || i + 1 == value.Length)
					{
						continue;
					}
					buffer.a('\\');
				}
				buffer.a(current);
			}
			return "\"" + buffer.a() + "\"";
		}

		internal bool HasMore()
		{
			return position < length;
		}
	}

	internal class ProgressCounter
	{
		internal long Total = 0L;
		/// <summary>
		/// Stays -1 until Total and done are both positive, then keeps the last value; Total 200,
		/// done 50 gives 25.
		/// </summary>
		private int percent = -1;

		public ProgressCounter()
		{
		}

		internal int Update(long done)
		{
			if (Total > 0L && done > 0L)
			{
				percent = (int)(100L * done / Total);
			}
			return percent;
		}
	}
}
