# Stand-in for what Windows supplies, sourced by start.sh and build-and-test.sh: a registry of the
# run's own (Mono keeps HKEY_CURRENT_USER under $HOME/.mono/registry and the machine hives under
# $MONO_REGISTRY_PATH), filled from the seed in stubs/registry, and the programs in stubs/bin on
# the PATH. RUN_DIR (default: run/ in the checkout) holds everything the run writes.
stubs_dir="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
export RUN_DIR="${RUN_DIR:-$stubs_dir/../run}"
mkdir -p "$RUN_DIR"
export RUN_DIR="$(cd "$RUN_DIR" && pwd)"
export HOME="$RUN_DIR/home"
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
export PATH="$stubs_dir/bin:$PATH"
export MONO_IOMAP=all
cd "$RUN_DIR"
