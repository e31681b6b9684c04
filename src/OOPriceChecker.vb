Imports System.IO
''' <summary>
''' Works through products.csv one row at a time and writes every Next straight back to disk.
''' </summary>
Public Class OOPriceChecker
    ' Declare necessary variables and paths
    Dim currentIndex As Integer = 0
    ''' <summary>
    ''' Each row is the raw Split result, so editing row(1) changes what SaveProducts writes back.
    ''' </summary>
    Dim products As New List(Of String())
    ''' <summary>
    ''' The header row, if the file has one. SaveProducts writes it back first.
    ''' </summary>
    Dim header As String()
    ''' <summary>
    ''' Both paths are relative, so they resolve against the working directory.
    ''' </summary>
    Dim productsFilePath As String = "products.csv"
    Dim priceChangedFilePath As String = "pricechanged.csv"

    ' Load event to initialize the form and load data
    Private Sub OOPriceChecker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Split ignores CSV quoting. Fields after the price are kept and rejoined unchanged on
        ' save.
        Try
            ' Load products from CSV file and filter valid lines
            products = File.ReadAllLines(productsFilePath) _
                        .Where(Function(line) Not String.IsNullOrWhiteSpace(line) AndAlso line.Contains(",")) _
                        .Select(Function(line) line.Split(","c)) _
                        .ToList()

            ' Check if the first line is a header and remove it if necessary
            If products.Count > 0 AndAlso products(0)(0).ToLower() = "link" Then
                header = products(0)
                products.RemoveAt(0)
            End If

            ' Proceed if there are valid products
            If products.Count > 0 Then
                ' Blank lines and lines without a comma were dropped above and are not written
                ' back either.
                LoadProduct(0) ' Load the first product
            Else
                MessageBox.Show("No valid products found in the CSV file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ' Catch any unexpected errors
            MessageBox.Show($"Error loading products: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Function to load a product URL and price into the UI
    Private Sub LoadProduct(index As Integer)
        ' Check if index is within the valid range
        If index < products.Count Then
            Dim product As String() = products(index)

            ' Check if there are enough elements in the array
            If product.Length < 2 Then
                ' Load keeps only lines containing a comma, so its rows always have at least two
                ' fields.
                MessageBox.Show("Invalid product format: not enough data in the row.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Dim url As String = product(0).Trim()
            Dim price As String = product(1).Trim()

            ' Debugging: Print the URL being attempted to load
            Console.WriteLine($"Attempting to load URL: {url}")

            ' Set the link and the prices in the respective text boxes
            TxtLink.Text = url
            TextBoxCurrentPrice.Text = price
            ' The new price starts equal to the current price, so pressing Next without
            ' editing logs nothing.
            TextBoxNewPrice.Text = price

            Try
                ' Validate URL format
                If Uri.IsWellFormedUriString(url, UriKind.Absolute) Then
                    WebView21.Source = New Uri(url) ' Load the URL into WebView21
                Else
                    ' The boxes already hold this row, so Next without editing keeps its price.
                    Throw New UriFormatException($"Invalid URL format: {url}")
                End If
            Catch ex As UriFormatException
                MessageBox.Show($"Error loading URL: {ex.Message}", "Invalid URL", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex As Exception
                MessageBox.Show($"An unexpected error occurred: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("End of list reached.")
        End If
    End Sub

    ' Event handler for the next button click
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        If currentIndex < products.Count Then
            Dim url As String = products(currentIndex)(0)
            ' The comparison is exact text apart from surrounding spaces, so "10" and "10.00" count
            ' as a change.
            Dim originalPrice As String = products(currentIndex)(1).Trim()
            Dim newPrice As String = TextBoxNewPrice.Text

            ' Check for price change
            If Not originalPrice.Equals(newPrice) Then
                ' Update the original products in memory
                products(currentIndex)(1) = newPrice

                ' Append the change to the file
                File.AppendAllText(priceChangedFilePath, $"{url},{originalPrice},{newPrice}{Environment.NewLine}")
            End If

            ' Move to the next product
            currentIndex += 1
            ' Past the last row this only shows a message. The save below still records the final
            ' edit.
            LoadProduct(currentIndex)

            ' Save the updated products back to the products file
            SaveProducts()

        End If
    End Sub
    Private Sub SaveProducts()
        ' Write all products back to the products file
        Dim productLines As List(Of String) = products.Select(Function(product) String.Join(",", product)).ToList()
        If header IsNot Nothing Then productLines.Insert(0, String.Join(",", header))
        ' Rewrites the whole file on every Next.
        File.WriteAllLines(productsFilePath, productLines)
    End Sub
End Class
