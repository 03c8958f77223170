# Stand-in for what Windows supplies, sourced by start.sh and build-and-test.sh: a registry of the
# run's own (Mono keeps HKEY_CURRENT_USER under $HOME/.mono/registry and the machine hives under
# $MONO_REGISTRY_PATH), filled from the seed in stubs/registry (keys.txt, values.txt), WinSAT's files from stubs/winsat, and
# the programs in stubs/bin on the PATH. RUN_DIR (default: run/ in the checkout) holds everything the run writes.
stubs_dir="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
export RUN_DIR="${RUN_DIR:-$stubs_dir/../run}"
mkdir -p "$RUN_DIR"
export RUN_DIR="$(cd "$RUN_DIR" && pwd)"
export HOME="$RUN_DIR/home"
# The user's application data folder, with the program's own folder in it.
mkdir -p "$HOME/.config/UWTNt"
export MONO_REGISTRY_PATH="$RUN_DIR/machine"
rm -rf "$HOME/.mono/registry" "$MONO_REGISTRY_PATH"
mkdir -p "$HOME/.mono/registry" "$MONO_REGISTRY_PATH"
while IFS= read -r key; do
  case "$key" in ''|'#'*) continue ;; esac
  hive="${key%%/*}"
  root="$MONO_REGISTRY_PATH"; [ "$hive" = CurrentUser ] && root="$HOME/.mono/registry"
  # Mono keeps every key as a folder with a lower-case name.
  mkdir -p "$root/$hive/$(printf '%s' "${key#*/}" | tr 'A-Z' 'a-z')"
done < "$stubs_dir/registry/keys.txt"
while IFS='|' read -r key name type data; do
  case "$key" in ''|'#'*) continue ;; esac
  hive="${key%%/*}"
  root="$MONO_REGISTRY_PATH"; [ "$hive" = CurrentUser ] && root="$HOME/.mono/registry"
  dir="$root/$hive/$(printf '%s' "${key#*/}" | tr 'A-Z' 'a-z')"
  mkdir -p "$dir"
  [ -f "$dir/values.xml" ] || echo '<values>' > "$dir/values.xml"
  sed -i '/<\/values>/d' "$dir/values.xml"
  printf '<value name="%s" type="%s">%s</value>\n</values>\n' "$name" "$type" "$(printf '%s' "$data" | sed 's/&/\&amp;/g; s/</\&lt;/g')" >> "$dir/values.xml"
done < "$stubs_dir/registry/values.txt"
# WinSAT's assessment files, where the program looks for them (relative to the run's folder, since
# Mono has no system folder).
cp -r "$stubs_dir/winsat/." "$RUN_DIR/"
rm -f "$RUN_DIR/commands.log"
export PATH="$stubs_dir/bin:$PATH"
export MONO_IOMAP=all
# The update server: the program's requests for its host go to the local stand-in, as to a proxy.
# It offers UPDATE_SERVER_VERSION as the newest version.
rm -f "$RUN_DIR/update-server.port"
export UPDATE_SERVER_VERSION="${UPDATE_SERVER_VERSION:-4.8.1.0}"
python3 "$stubs_dir/update-server.py" "$UPDATE_SERVER_VERSION" "$RUN_DIR/update-server.port" &
update_server_pid=$!
trap 'kill $update_server_pid 2>/dev/null' EXIT
while [ ! -s "$RUN_DIR/update-server.port" ]; do sleep 0.1; done
export http_proxy="http://127.0.0.1:$(cat "$RUN_DIR/update-server.port")" no_proxy=localhost,127.0.0.1
cd "$RUN_DIR"
