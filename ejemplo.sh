dotnet build src -o src/bin >&2 || exit
fastcgi-mono-server4 /applications=/:src /socket=tcp:127.0.0.1:9000 &
sleep 5
SCRIPT_NAME=/ejemplo.aspx SCRIPT_FILENAME=src/ejemplo.aspx QUERY_STRING=id=$1 cgi-fcgi -bind -connect 127.0.0.1:9000
kill $!
