# The drive link here, shared by ./start and tests/run: sourced from the project root, then
# "link_up FOLDER N" builds the drive stand-in, puts the pty fix (ptyserial.so) in FOLDER, links
# FOLDER/COM1 to the stand-in over a pseudo-terminal pair (its writes are logged in FOLDER/drive.log),
# points fontconfig at the font stand-in and starts Xvfb on display :N when DISPLAY is not set.
# What it starts are the caller's background jobs, for the caller to stop.
link_up() {
  local folder=$1
  dotnet build stubs/drive/drive.vbproj -nologo -v q
  gcc -shared -fPIC -o "$folder/ptyserial.so" stubs/ptyserial.c -ldl
  export FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
  if [ -z "${DISPLAY:-}" ]; then
    Xvfb ":$2" -screen 0 1600x1000x24 >/dev/null 2>&1 &
    export DISPLAY=":$2"
    sleep 1
  fi
  rm -f "$folder/COM1" "$folder/drive"
  socat pty,raw,echo=0,link="$folder/COM1" pty,raw,echo=0,link="$folder/drive" &
  while [ ! -e "$folder/drive" ]; do sleep 0.1; done
  mono "$PWD/stubs/drive/bin/Debug/net48/drive.exe" "$folder/drive" > "$folder/drive.log" &
}
