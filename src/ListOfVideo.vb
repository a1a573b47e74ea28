''' <summary>
''' Instances carry no state of their own. Constructing one only rebuilds the shared array, so
''' callers create it for that side effect and then read ListOfVideo.ListVideo rather than anything
''' on the instance.
''' </summary>
Public Class ListOfVideo
    ''' <summary>
    ''' Holds Nothing until the first ListOfVideo is constructed, so reading it earlier gives a null
    ''' reference. After any construction it holds 47 URL strings in the order they are added below.
    ''' An index therefore names the same talk only as long as that order is unchanged.
    ''' </summary>
    Public Shared ListVideo As String()

    ''' <summary>
    ''' Each call builds a fresh array and replaces the shared one. Constructing the class twice
    ''' leaves the same contents under a new reference. Code that kept the old array keeps reading
    ''' the old copy.
    ''' </summary>
    Public Sub New()
        ' A List is used so entries can be appended one by one without counting them first. It is
        ' converted to a fixed-size array only once all entries are in.
        Dim L As New List(Of String)
        ' Every entry is a YouTube search results URL, not a link to a single video. The query
        ' text is URL-encoded, with "+" for a space and percent escapes such as %3A and %2C for
        ' punctuation. New entries must follow the same encoding to stay valid URLs.
        L.Add("https://www.youtube.com/results?search_query=satusehat+pengiriman+metode+bundle+petirs")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seris+Akhir+Tahun+2023+%3A+Mengenal+Golang")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Series+2023+Seri+1+%3A+Laboratory+Information+System+(LIS)")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+12+%3A+GIT%2C+Version+Control+Management")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+3+%3A+Pengenalan+Tensorflow+sebagai+AI+Engine+Basic")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+2+%3A+Pengenalan+Oracle+Database")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+1+%3A+Konsep+Rekam+Medik+Elektronik")
        L.Add("https://www.youtube.com/results?search_query=Implementasi+e+sign+dalam+SIMRS")
        L.Add("https://www.youtube.com/results?search_query=Live+Config+%3A+Nginx+Reserve+Proxy+petirs")
        L.Add("https://www.youtube.com/results?search_query=Sharing+%3A+Pengembangan+Mobile+Apps+di+RSA+UGM")
        L.Add("https://www.youtube.com/results?search_query=Membangun+Whatsapp+Gateway")
        L.Add("https://www.youtube.com/results?search_query=Pengenalan+Telegram+BOT+untuk+Penggunaan+Internal+di+Rumah+Sakit")
        L.Add("https://www.youtube.com/results?search_query=Bincang-Bincang+Tentang+Server+Database+Di+RSWN")
        L.Add("https://www.youtube.com/results?search_query=Perencanaan+Keuangan%2C+Persiapan+Pensiun+bagi+TI")
        L.Add("https://www.youtube.com/results?search_query=Pengenalan+Digital+Signature+webinar+petirs")
        L.Add("https://www.youtube.com/results?search_query=Ngobrol+bareng+soal+microservices")
        L.Add("https://www.youtube.com/results?search_query=Jalan+Ninja+Menjadi+Full+stack+Developer+Sambil+Rebahan+(Yii+Framework)")
        L.Add("https://www.youtube.com/results?search_query=Membangun+Web+dengan+WordPress+webinar+petirs")
        L.Add("https://www.youtube.com/results?search_query=Pengenalan+Google+Firebase+webinar+petirs")
        ' Entries are not checked for duplicates or format. A repeated or malformed string is
        ' stored exactly as written and gets its own index.
        L.Add("https://www.youtube.com/results?search_query=Webinar+Series+Akhir+Tahun+2023%3A+Mapping+Kamus+Farmasi+dan+Alat+Kesehatan+(KFA)+Pada+SatuSehat")
        L.Add("https://www.youtube.com/results?search_query=Keamanan+Data+Dan+Aplikasi+Rekam+Medik+Elektronik")
        L.Add("https://www.youtube.com/results?search_query=PETIRS+webinar+series+akhir+tahun+%3A+Digitalisasi+Diagnosa+Keperawatan")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Akhir+Tahun+2023+%3A+Manajemen+WebApps+Dengan+CyberPanel")
        L.Add("https://www.youtube.com/results?search_query=Webinar+2023+Seri+5+%3A+Pengenalan+Angular")
        L.Add("https://www.youtube.com/results?search_query=Webinar+2023+Seri+4+%3A+Implementasi+RME+di+RSUD+KRMT+Wongsonegoro")
        L.Add("https://www.youtube.com/results?search_query=Webinar+2023+Seri+3+%3A+Implementasi+Rekam+Medik+Elektronik+(RME)+Pada+SIMRS")
        L.Add("https://www.youtube.com/results?search_query=Webinar+2023+Seri+2+%3A+Membangun+SIMRS+Dengan+Arsitektur+Micro+Service")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+24+%3A+Delphi+%2C+Menjawab+Tantangan+Era+Multiplatform")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+23%3A+Pemanfaatan+WhatsApp+Chat+Bot+Untuk+Notifikasi+dan+Registrasi+Online")
        L.Add("https://www.youtube.com/results?search_query=Webinar+Seri+21+%3A+Penerapan+RME+Di+SIMRSGOS+Berdasarkan+Permenkes+No.+24+Tahun+2022")
        L.Add("https://www.youtube.com/results?search_query=infrastruktur+IT+dalam+rme+petirs+webinar")
        L.Add("https://www.youtube.com/results?search_query=flutter+for+mobile+apps+webinar+petirs")
        L.Add("https://www.youtube.com/results?search_query=konsep+sistem+deteksi+dini+pada+klaim+jkn+webinar+seri+18+petirs")
        L.Add("https://www.youtube.com/results?search_query=Infrastruktur+as+Code+dengan+Proxmox+webinar+seri+17")
        L.Add("https://www.youtube.com/results?search_query=arsitektur+mvvm+webinar+petirs+seri+16")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+15+dashboard+visualization+with+grafana")
        L.Add("https://www.youtube.com/results?search_query=mysql+replication+webinar+seri+14+petirs")
        L.Add("https://www.youtube.com/results?search_query=implementasi+rekam+rme+di+rsud+bendan+webinar+seri+13+petirs")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+11+project+management+with+trello")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+10+ionic+framework+for+mobile+apps")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+9+enterprise+architecture+sistem+rumah+sakit")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+8+pengenalan+message+broker")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+7+visual+basic+petirs")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+6+pengenalan+alfresco+document+management")
        L.Add("https://www.youtube.com/results?search_query=webinar+seri+pengenalan+zkoss+framework")
        L.Add("https://www.youtube.com/results?search_query=pengenalan+sql+server+webinar+petirs")
        ' This is the last entry, so its index is 46, one less than the total count of 47.
        ' Appending after it keeps all earlier indexes unchanged. Inserting above it shifts every
        ' later index by one.
        L.Add("https://www.youtube.com/results?search_query=konsep+rekammedik+elektronik+waduh+terjadi+downtime+nyata+saat+pembahasan")
        ' ToArray copies the list into a new array, and the shared field is assigned only after
        ' every Add has run. A reader of ListVideo therefore sees either the previous array or the
        ' complete new one, never a half-filled list.
        ListVideo = L.ToArray

    End Sub
End Class
