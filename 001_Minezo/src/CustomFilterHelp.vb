''' <summary>
''' Supplies the reference text for a filter expression syntax as one shared string. The text runs
''' in three blocks (operators, functions and worked examples), separated by blank rows. Each entry
''' is a token, a tab, then a description padded with trailing spaces. The module holds no logic, so
''' changing the help means editing the literal rows and keeping each row's separator.
''' </summary>
Module CustomFilterHelp
    ''' <summary>
    ''' Rows are joined with vbCr alone, not vbCrLf, so anything that splits or displays this text
    ''' must treat a lone carriage return as the line break. The final example row carries no
    ''' separator, so splitting on vbCr gives one entry per row with no empty tail. Doubled quotes
    ''' inside the literals become single quote characters, so the first example reads (LastName
    ''' &gt;= "Tolstoy"). One blank row after Round begins with vbTab rather than a space. Because
    ''' the field is a Public variable rather than a Const, any code in the project can reassign it
    ''' at run time.
    ''' </summary>
    Public filterHelp As String = "Operators:                                                               " & vbCr &
    "                                                                             " & vbCr &
    "+ 	Add                                                                       " & vbCr &
    "- 	Subtract                                                                  " & vbCr &
    "*	Multiply                                                                  " & vbCr &
    "/ 	Divide                                                                    " & vbCr &
    "                                                                             " & vbCr &
    "= 	Equal                                                                     " & vbCr &
    "!= 	Not Equal                                                               " & vbCr &
    "                                                                             " & vbCr &
    "< 	Less Than                                                                 " & vbCr &
    "<= 	Less Than or Equal                                                      " & vbCr &
    "> 	Greater Than                                                              " & vbCr &
    ">=	Greater Than or Equal                                                     " & vbCr &
    "                                                                             " & vbCr &
    "(	Left Parenthesis                                                          " & vbCr &
    ")	Right Parenthesis                                                         " & vbCr &
    "                                                                             " & vbCr &
    "&&	Conditional And                                                           " & vbCr &
    "AND	Conditional And                                                         " & vbCr &
    "||	Conditional Or                                                            " & vbCr &
    "OR 	Conditional Or                                                          " & vbCr &
    "                                                                             " & vbCr &
    "&	Logical And                                                               " & vbCr &
    "|	Logical Or                                                                " & vbCr &
    "^	Logical Xor                                                               " & vbCr &
    "XOR	Logical Xor                                                             " & vbCr &
    "                                                                             " & vbCr &
    "%	Modulus                                                                   " & vbCr &
    "                                                                             " & vbCr &
    "<<	Shift Left                                                                " & vbCr &
    ">>	Shift Right                                                               " & vbCr &
    "                                                                             " & vbCr &
    "[IS] LIKE	Like (matches only what is specified)                             " & vbCr &
    "[IS] NOT	Negate                                                              " & vbCr &
    "[IS] BETWEEN	Between (range comparison)                                      " & vbCr &
    "                                                                             " & vbCr &
    "Functions:                                                                   " & vbCr &
    "                                                                             " & vbCr &
    "Now	Today’s DateTime                                                        " & vbCr &
    "Date	Date portion of DateTime                                                " & vbCr &
    "                                                                             " & vbCr &
    "Tod	Time of day                                                             " & vbCr &
    "TimeOfDay	Time of day                                                       " & vbCr &
    "                                                                             " & vbCr &
    "Dow	Day of Week                                                             " & vbCr &
    "DayOfWeek	Day of Week                                                       " & vbCr &
    "                                                                             " & vbCr &
    "Doy	Day of Year                                                             " & vbCr &
    "DayOfYear	Day of Year                                                       " & vbCr &
    "FirstOfMonth	First of month (DateTime)                                       " & vbCr &
    "EndOfMonth	End of month (DateTime)                                           " & vbCr &
    "                                                                             " & vbCr &
    "Year	Year                                                                    " & vbCr &
    "Years	Year                                                                  " & vbCr &
    "Month	Month                                                                 " & vbCr &
    "Months	Months                                                                " & vbCr &
    "Hour	Hour                                                                    " & vbCr &
    "Hours	Hours                                                                 " & vbCr &
    "Minute	Minutes                                                               " & vbCr &
    "Minutes	Minutess                                                            " & vbCr &
    "Second	Second                                                                " & vbCr &
    "Seconds	Seconds                                                             " & vbCr &
    "                                                                             " & vbCr &
    "TotalYears 	Total Years                                                     " & vbCr &
    "TotalDays	Total Days                                                        " & vbCr &
    "TotalHours 	Total Hours                                                     " & vbCr &
    "TotalMinutes	Total Minutes                                                   " & vbCr &
    "TotalSeconds	Total Seconds                                                   " & vbCr &
    "                                                                             " & vbCr &
    "Ceiling	Smallest integral greater than or equal to the value                " & vbCr &
    "Floor	Largest integral greater than or equal to the value                   " & vbCr &
    "Round	Rounds to a specified number of digits                                " & vbCr &
    vbTab & "                                                                            " & vbCr &
    "Length	Length of string                                                      " & vbCr &
    "                                                                             " & vbCr &
    "Right	Right part of a string with the specified number of characters        " & vbCr &
    "Left	Left part of a string with the specified number of characters           " & vbCr &
    "Substring	Part of a string with the specified number of characters          " & vbCr &
    "IndexOf	Gets the first occurrence of the specified string                   " & vbCr &
    "                                                                             " & vbCr &
    "Tostring	String representation of the specified value                        " & vbCr &
    "Tolower	Lowercase representation of the specified string                    " & vbCr &
    "Toupper	Uppercase representation of the specified string                    " & vbCr &
    "                                                                             " & vbCr &
    "Trim	Leading and trailing whitespace removed                                 " & vbCr &
    "LTrim	Leading whitespace removed                                            " & vbCr &
    "RTrim	Trailing whitespace removed                                           " & vbCr &
    "                                                                             " & vbCr &
    "Raw	Unevaluated string contents                                             " & vbCr &
    "                                                                             " & vbCr &
    "Examples:                                                                    " & vbCr &
    "                                                                             " & vbCr &
    "(LastName >= ""Tolstoy"") OR ((Age > 20) AND (Age < 45))                     " & vbCr &
    "(FirstName LIKE ""Al"") AND (""Count"" = (30 / Index))                       " & vbCr &
    "ToString(HireDate) LIKE ""6/15""                                             " & vbCr &
    "HireDate = #12/31/2010#                                                      " & vbCr &
    "Date(HireDate) = Date(Now())                                                 " & vbCr &
    "ToUpper(FirstName) = ""SMYTHE""                                              " & vbCr &
    "(Age IS BETWEEN 20 AND 30) AND (Age != 25)                                   " & vbCr &
    "(LastName IS NOT EMPTY) AND (Age IS NOT NULL)                                " & vbCr &
    """Street"" IS NOT LIKE ""Los""                                               " & vbCr &
    "Right(LastName,3) != ""son""                                                 " & vbCr &
    "(((Age % 10) = 0) AND ((""Circ"" / 25) > 250)) OR ((""Circ"" << 2) > 100)    " & vbCr &
    "(Length(LastName) > 3) AND (Substring(LastName,2,1) = ""c"")                 " & vbCr &
    "Year(HireDate) = 1996                                                        " & vbCr &
    "Month(HireDate) = Month(Now())                                               " & vbCr &
    "IndexOf(Left(FirstName, 1), ""AEIOUY"") >= 0                                 " & vbCr &
    "Left(Raw(), 5) = ""=sum(""                                                   " & vbCr &
    "Day(EndOfMonth(HireDate)) = 29                                               "
End Module
