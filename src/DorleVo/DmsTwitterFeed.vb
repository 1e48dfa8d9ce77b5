' Builds an HTML announcement panel from the latest statuses of one account timeline and shows it
' in the form's embedded web browser. The constructor starts GetTweets once the designer controls
' exist. GetTweets runs the blocking fetch in GetTweetsAsync on a thread-pool thread, then resumes
' on the UI thread and writes GetHtml's markup into WebBrowser1. All four shared credential fields
' are used only by GetTweetsAsync.
Imports TweetSharp

Public Class DmsTwitterFeed

    Private Shared ReadOnly _consumerToken As String = "TWITTER_CONSUMER_KEY"
    Private Shared ReadOnly _consumerSecret As String = "TWITTER_CONSUMER_SECRET"
    Private Shared ReadOnly _accessKey As String = "TWITTER_ACCESS_TOKEN"
    Private Shared ReadOnly _accessSecret As String = "TWITTER_ACCESS_SECRET"

    ''' <summary>
    ''' GetTweets must run after InitializeComponent, because it ends by writing to WebBrowser1.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        GetTweets()
    End Sub

    ''' <summary>
    ''' One div is appended per status in enumeration order. Any exception gives an empty string, so
    ''' the browser shows a blank page rather than the error.
    ''' </summary>
    Private Function GetHtml(tweets As IEnumerable(Of TwitterStatus)) As String
        Try

            Dim html = "<html><h2 id ='title'>Helpdesk Announcements</h2><div class='tweets'>"
            For Each tweet In tweets
                ' The culture is fixed to en-US so month names do not follow the machine's
                ' culture; a status created on 5 March renders as "5 March".
                Dim dateStr = tweet.CreatedDate.ToString("d MMMM", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
                html = html & String.Format("<div class='tweet'><div class='tweet_header'><p><span class='date'>{0}</span></p></div>
                    <p>{1}</p></div>", dateStr, tweet.TextAsHtml)
            Next
            html = html & "</div><style>
              .tweet{     
              margin-bottom:14px;
              display: block;
              position: relative;
              text-align: left;
              }
        .date{
        color: #657786;
        }
              p{margin:2px;
                font-family: Arial, 'Helvetica Neue', 'Helvetica, sans-serif';
                }
           </style></html>"
            Return html
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub TestStatus()
        WebBrowser1.DocumentText = "<html><header><title>This is title</title></header><body>Hello world</body></html>"
    End Sub

    Private Function GetTweetsAsync() As IEnumerable(Of TwitterStatus)
        Dim service As New TwitterService(_consumerToken, _consumerSecret)
        service.AuthenticateWith(_accessKey, _accessSecret)

        ' SinceId Nothing sets no lower bound, so the call returns at most the five newest
        ' statuses.
        Dim options As New ListTweetsOnUserTimelineOptions With _
         {
            .SinceId = Nothing,
            .ScreenName = "ExampleHelpdesk",
             .Count = 5
         }

        Return service.ListTweetsOnUserTimeline(options)
    End Function

    ''' <summary>
    ''' Task.Run keeps the network call off the UI thread. Await resumes on the UI context, which is
    ''' why WebBrowser1 can be assigned directly here.
    ''' </summary>
    Private Async Sub GetTweets()

        WebBrowser1.DocumentText = GetHtml(Await Task.Run(Function() GetTweetsAsync()))

    End Sub
End Class
