#!/usr/bin/env bash
# Starts the web site: builds it, lays it out as a precompiled ASP.NET site under $SITE_RUN/site and serves it
# with Mono's FastCGI server behind nginx on 127.0.0.1:$SITE_PORT.
# Usage: ./start-site.sh [start|stop]   Settings: SITE_PORT (8080), SITE_RUN (./run), SKIP_BUILD=1 (use the last build).
set -e
cd "$(dirname "$0")"
port=${SITE_PORT:-8080}
run=$(mkdir -p "${SITE_RUN:-run}" && cd "${SITE_RUN:-run}" && pwd)
site=$run/site

stop() {
  [ -f "$run/nginx.pid" ] && kill "$(cat "$run/nginx.pid")" 2>/dev/null || true
  [ -f "$run/fastcgi.pid" ] && kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true
  rm -f "$run/nginx.pid" "$run/fastcgi.pid" "$run/fastcgi.sock"
}
stop
[ "${1:-start}" = stop ] && exit 0

export MONO_IOMAP=all
[ -n "$SKIP_BUILD" ] || dotnet build All.slnx -nologo -v q -clp:ErrorsOnly

# The web root: the shipped files, the markup pages, and bin/ with the site, theme and stand-in assemblies.
# App_Data (the database) is kept from one start to the next.
mkdir -p "$site/App_Data" "$run/mail" "$run/tmp"
find "$site" -mindepth 1 -maxdepth 1 ! -name App_Data -exec rm -rf {} +
cp -r site/. "$site/"
sed -i "s|@MAILDIR@|$run/mail|; s|@PORT@|$port|" "$site/web.config"
cp -r 0[12][0-9]_ASP/src/App_Data "$site/" 2>/dev/null || true
cp 022_ASP/src/CalleRio/AccountDetails.aspx 022_ASP/src/CalleRio/Events.aspx 023_ASP/src/CalleRio/MyMembershipDetails.aspx "$site/"
mkdir -p "$site/bin"
cp 019_ASP/src/bin/Debug/net48/*.dll 0[01][0-9]_ASP/src/bin/Debug/net48/App_Theme_*.dll "$site/bin/"
cp 025_VistaDBWeb/src/bin/Debug/net48/VistaDB.*.dll "$site/bin/"
# The database: created from the shipped schema when it is missing.
[ -f "$site/App_Data/TortaTra.vdb4" ] || sqlite3 "$site/App_Data/TortaTra.vdb4" < site/App_Data/TortaTra.sql

# One .compiled file per compiled class maps its virtual path to the class (ASP.NET's precompiled-site layout).
compiled() { # virtual path, assembly, type, result type
  echo "<preserve resultType=\"$4\" virtualPath=\"$1\" hash=\"0\" filehash=\"0\" flags=\"110000\" assembly=\"$2\" type=\"$3\"/>" \
    > "$site/bin/$(echo "${1#/}" | tr / _).compiled"
}
for dll in "$site"/bin/App_Theme_*.dll; do
  name=$(basename "$dll" .dll); name=${name#App_Theme_}
  compiled "/App_Themes/$name/" "App_Theme_$name" "ASP.$name" 3
done
# Pages, the master page and the user controls: each class sets its own AppRelativeVirtualPath.
awk 'match($0, /class [a-z0-9_]+_(aspx|master|ascx)/) { c = substr($0, RSTART + 6, RLENGTH - 6) }
     match($0, /AppRelativeVirtualPath = "~\/[^"]+"/) { print c, substr($0, RSTART + 27, RLENGTH - 28) }' \
  $(find 019_ASP 020_ASP 021_ASP 022_ASP 023_ASP -name '*.cs') | sort -u | while read -r class path; do
  compiled "$path" CalleRio "ASP.$class" 3
  # The markup pages' MasterPageFile must name a file that exists; a marker file stands for the compiled master.
  case $path in *.Master) echo "A marker file: the class in bin/ serves this master page." > "$site$path" ;; esac
done
# The application class (Global.asax).
compiled /global.asax CalleRio ASP.global_asax 8

# Mono's FastCGI server runs the site; nginx on 127.0.0.1 serves the static files and hands it the rest.
nohup fastcgi-mono-server4 /applications=/:"$site" /socket=unix:"$run/fastcgi.sock" > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
cat > "$run/nginx.conf" <<EOF
$([ "$(id -u)" = 0 ] && echo "user root;")
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 64; }
http {
  access_log off;
  client_body_temp_path $run/tmp/body;
  fastcgi_temp_path $run/tmp/fastcgi;
  proxy_temp_path $run/tmp/proxy;
  uwsgi_temp_path $run/tmp/uwsgi;
  scgi_temp_path $run/tmp/scgi;
  server {
    listen 127.0.0.1:$port;
    root $site;
    location ^~ /App_Data/ { return 404; }
    location ~* \.(css|js|png|gif|jpg|ico|htm|html)\$ { }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass unix:$run/fastcgi.sock;
    }
  }
}
EOF
nginx -c "$run/nginx.conf" -e "$run/nginx-error.log"
for i in $(seq 60); do
  [ -S "$run/fastcgi.sock" ] && break
  sleep 1
done
echo "The site is at http://127.0.0.1:$port/Default.aspx (stop it with: $0 stop)"
