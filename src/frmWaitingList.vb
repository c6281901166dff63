Public Class frmWaitingList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' Create a module-level queue to hold the waiting list
    Dim mqueWaitingList As New Queue

    Private Sub frmWaitingList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Adds "Last, First" to the back of the queue only when both boxes are filled; repeated names
    ''' are queued again.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Dim strName As String
        Dim strItem As String

        ' Was a first name entered?
        If txtFirstname.Text <> "" Then
            ' Was a last name entered?
            If txtLastname.Text <> "" Then
                ' Get the name entered
                strName = txtLastname.Text + ", " + txtFirstname.Text

                ' Enqueue the name
                mqueWaitingList.Enqueue(strName)

                ' Clear the waiting list
                lstWaitingList.Items.Clear()

                ' Add each name currently in the waiting list
                ' to the list box, one at a time
                For Each strItem In mqueWaitingList
                    lstWaitingList.Items.Add(strItem)
                Next strItem

                ' Clear the firstname and lastname textboxes set focus to firstname textbox
                txtFirstname.Text = ""
                txtLastname.Text = ""
                txtFirstname.Focus()
            Else
                MessageBox.Show("You must enter your last name.", "Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            ' With both boxes empty, only this message shows.
            MessageBox.Show("You must enter your first name.", "Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Remove an item from the queue
        If mqueWaitingList.Count > 0 Then
            ' Dequeue throws on an empty queue, so the Count check makes a click on an empty list
            ' do nothing. The oldest entry leaves first.
            mqueWaitingList.Dequeue()
        End If

        ' Clear the waiting list
        lstWaitingList.Items.Clear()

        ' Add remaining items in the queue to the list box
        Dim strItem As String
        ' Rebuilding from the queue keeps the list box in queue order, front of the line on top.
        For Each strItem In mqueWaitingList
            lstWaitingList.Items.Add(strItem)
        Next strItem

    End Sub
End Class
